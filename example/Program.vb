' Prints, for each name on the command line, what Images.ResourceManager.GetObject gives.
Module Program

    ''' <summary>
    ''' Names are matched against resource keys exactly as typed, so each argument must equal a key.
    ''' </summary>
    Sub Main(ByVal args As String())
        For Each name As String In args
            Dim obj As Object = Expand.Resources.Images.ResourceManager.GetObject(name)
            ' GetObject yields Nothing for a name that no resource has.
            If obj Is Nothing Then
                Console.WriteLine($"{name}: no image of that name")
            ElseIf TypeOf obj Is System.Drawing.Bitmap OrElse TypeOf obj Is System.Drawing.Icon Then
                ' obj is Object, so Width and Height bind late at run time; Bitmap and Icon both
                ' have them.
                Console.WriteLine($"{name}: {obj.GetType().Name} {obj.Width}x{obj.Height}")
            Else
                Console.WriteLine($"{name}: {obj.GetType().Name}")
            End If
        Next
    End Sub

End Module
