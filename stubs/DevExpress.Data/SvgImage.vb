' Stand-in for DevExpress's SvgImage (DevExpress.Data), whose packages are not on the public
' registry. It holds only what Expand.Resources.Images uses: the type, created from a stream.
Namespace DevExpress.Utils.Svg

    Public Class SvgImage

        Private ReadOnly document As System.Xml.Linq.XDocument

        ''' <summary>
        ''' Reads the SVG document from the stream; this is how the embedded resources create it.
        ''' </summary>
        Public Sub New(ByVal stream As System.IO.Stream)
            document = System.Xml.Linq.XDocument.Load(stream)
        End Sub

    End Class

End Namespace
