Option Strict On
Option Explicit On

Imports System.Drawing
Imports DevExpress.Utils.Svg

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
Partial Public Class Images
    ''' <summary>
    ''' This holds the one shared manager. It is Nothing until ResourceManager is first read,
    ''' and it is only ever assigned in that getter, never reset.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' The Friend constructor keeps other assemblies from creating instances, and every member
    ''' is Shared, so an instance is never needed. The suppression silences the warning for a
    ''' constructor with no caller.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>
    Friend Sub New()
        ' Only Object's constructor runs here, so creating an instance sets no state and neither
        ' reads nor builds the shared ResourceManager; the Shared fields keep whatever values they
        ' already had.
        MyBase.New
    End Sub

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' The manager is built on first use, so loading this class costs nothing until an
            ' image or the manager is asked for. There is no lock. Two threads arriving here
            ' together can each build a manager, and the later assignment is kept. Both read
            ' the same embedded resources, so lookups give the same results either way.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' "Expand.Images" must equal the manifest name of the embedded .resources
                ' file. The constructor does not check it, so a mismatch only appears on the
                ' first GetObject call, as a MissingManifestResourceException.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Expand.Images", GetType(Images).Assembly)
                ' The manager is built in the local first and only then stored, so the field goes
                ' from Nothing straight to a constructed manager; after this line the If above is
                ' skipped on every later read for the rest of the process.
                resourceMan = temp
            End If
            ' This is never Nothing here, because the branch above fills the field whenever it
            ' is empty.
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Nothing means no override is in force and lookups follow the current thread's UI
            ' culture.
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' The new value takes effect on the next property read, and images already handed
            ' out are not reloaded. Setting Nothing restores per-thread behaviour. If no
            ' resources exist for the chosen culture, lookups fall back through its parent
            ' cultures to the neutral resources.
            resourceCulture = value
        End Set
    End Property

    ''' <summary>
    ''' Every image property below follows this pattern. The resource builder generates these
    ''' properties from the .resx, so add or rename images there and regenerate; changes made by
    ''' hand here are lost on the next regeneration. The key string must match the resource
    ''' entry name exactly, and matching is case-sensitive by default. If no entry has that key,
    ''' GetObject returns Nothing and CType passes Nothing through. The property then returns
    ''' Nothing instead of throwing, so callers that draw or assign the image must allow for
    ''' that.
    ''' </summary>
    Public Shared ReadOnly Property Account16() As Bitmap
        Get
            ' resourceCulture is passed even when it is Nothing; ResourceManager then uses
            ' CurrentUICulture.
            Dim obj As Object = ResourceManager.GetObject("Account16", resourceCulture)
            ' If the entry exists but holds something other than a Bitmap, this cast throws
            ' InvalidCastException.
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Account16, Account24, Account32 and Account48 each read their own key, so a caller picks the
    ''' size by picking the property; nothing in this class scales one entry to produce another
    ''' size.
    ''' </summary>
    Public Shared ReadOnly Property Account24() As Bitmap
        Get
            ' The ResourceManager property is read again on every call, but after its first use
            ' anywhere in the class it only returns the stored field, so each read of this
            ' property costs one field check plus the GetObject lookup.
            Dim obj As Object = ResourceManager.GetObject("Account24", resourceCulture)
            ' Option Strict On forbids the implicit narrowing from Object to Bitmap, which is why
            ' every getter needs this explicit CType.
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The property takes no size argument and has no setter, so what it returns can change only
    ''' through the Culture property or the embedded entry itself.
    ''' </summary>
    Public Shared ReadOnly Property Account32() As Bitmap
        Get
            ' The key is a plain String literal, so a misspelled key still compiles and the
            ' mistake shows only when the property is read at run time.
            Dim obj As Object = ResourceManager.GetObject("Account32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Account has a 48 entry, but AccountAdd and AccountRemove below stop at 32, so code that asks
    ''' every Account-related family for 48 will not find a property for those two.
    ''' </summary>
    Public Shared ReadOnly Property Account48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Account48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AccountAdd has entries at 16, 24 and 32 only; this class offers no AccountAdd48, so a size
    ''' table that assumes four sizes per family must treat this family separately.
    ''' </summary>
    Public Shared ReadOnly Property AccountAdd16() As Bitmap
        Get
            ' resourceCulture is Shared and read once per call with no lock, so a Culture change
            ' made on another thread between two reads can make two sizes of the same family
            ' resolve against different cultures.
            Dim obj As Object = ResourceManager.GetObject("AccountAdd16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AccountAdd24 is the middle of the three AccountAdd sizes and reads its own entry,
    ''' independent of AccountAdd16 and AccountAdd32.
    ''' </summary>
    Public Shared ReadOnly Property AccountAdd24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountAdd24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AccountAdd32 is the largest AccountAdd entry this class exposes.
    ''' </summary>
    Public Shared ReadOnly Property AccountAdd32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountAdd32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' This entry is cast to Icon, not Bitmap, so it must be stored as an icon resource or the
    ''' cast throws. Where a Bitmap is required, convert the returned Icon with Icon.ToBitmap
    ''' instead of reading it through a Bitmap-typed property.
    ''' </summary>
    Public Shared ReadOnly Property AccountReconciliation() As Icon
        Get
            ' The key has no size suffix; that bare name is what separates this Icon entry from
            ' the AccountReconciliation16 to AccountReconciliation48 Bitmaps that follow.
            Dim obj As Object = ResourceManager.GetObject("AccountReconciliation", resourceCulture)
            ' Icon here is System.Drawing.Icon, from the Imports at the top, the same namespace
            ' that supplies Bitmap.
            Return CType(obj, Icon)
        End Get
    End Property

    ''' <summary>
    ''' The sized Bitmap entries are separate resources from the Icon above. Replacing the icon
    ''' does not change them, and each size must be replaced on its own.
    ''' </summary>
    Public Shared ReadOnly Property AccountReconciliation16() As Bitmap
        Get
            ' This reads a Bitmap even though the unsuffixed AccountReconciliation key holds an
            ' Icon; the two keys are looked up separately, so neither lookup affects the other.
            Dim obj As Object = ResourceManager.GetObject("AccountReconciliation16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AccountReconciliation24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountReconciliation24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AccountReconciliation32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountReconciliation32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AccountReconciliation48() As Bitmap
        Get
            ' AccountReconciliation48 is the last of four sized Bitmaps for this family, which
            ' together with the Icon gives it five entries.
            Dim obj As Object = ResourceManager.GetObject("AccountReconciliation48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AccountRemove has the same shape as AccountAdd: three sizes, 16, 24 and 32, and no 48
    ''' property.
    ''' </summary>
    Public Shared ReadOnly Property AccountRemove16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountRemove16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AccountRemove24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountRemove24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AccountRemove32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AccountRemove32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' SvgImage is a DevExpress type, so reading this entry requires the DevExpress assembly
    ''' that defines it to load at run time. If that assembly cannot be loaded, the lookup fails
    ''' with an exception rather than returning Nothing. One vector entry serves every display
    ''' size, where the bitmaps need one entry per size suffix.
    ''' </summary>
    Public Shared ReadOnly Property AccountsSvg() As SvgImage
        Get
            ' The key is AccountsSvg, with a plural Accounts, while every Account Bitmap key above
            ' uses the singular; no property in this class reads an AccountSvg key.
            Dim obj As Object = ResourceManager.GetObject("AccountsSvg", resourceCulture)
            ' An entry that exists under this key but is not an SvgImage makes this cast
            ' throw.
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' Add16 to Add48 and AddSvg below give this family both a raster and a vector form; each is
    ''' its own entry, so replacing the vector image leaves the four Bitmaps unchanged, and the
    ''' reverse.
    ''' </summary>
    Public Shared ReadOnly Property Add16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Add16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Add24() As Bitmap
        Get
            ' Because Culture is Shared, setting it from any thread changes which culture this
            ' lookup uses on every thread from the next read onward.
            Dim obj As Object = ResourceManager.GetObject("Add24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Add32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Add32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Add48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Add48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AddColumn has only this vector entry in the class, with no sized Bitmap properties, so a
    ''' control that accepts only Bitmap images has no AddColumn image here.
    ''' </summary>
    Public Shared ReadOnly Property AddColumnSvg() As SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("AddColumnSvg", resourceCulture)
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' Address is a Bitmap-only family at 16, 24, 32 and 48, with no Icon or Svg form in this
    ''' class.
    ''' </summary>
    Public Shared ReadOnly Property Address16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Address16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Address24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Address24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Address32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Address32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Address48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Address48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The properties are in case-insensitive alphabetical order of their keys, which is why AddSvg
    ''' comes after Address48 ("Add" then 's' after 'r'); the order has no effect on lookups.
    ''' </summary>
    Public Shared ReadOnly Property AddSvg() As SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("AddSvg", resourceCulture)
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' Admin, like Address, has four sized Bitmaps and no vector or Icon form here.
    ''' </summary>
    Public Shared ReadOnly Property Admin16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Admin16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Admin24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Admin24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Admin32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Admin32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Admin48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Admin48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The Agreement block has 20 properties: Agreement, AgreementAdd, AgreementMonitor and
    ''' AgreementRemove at 16, 24, 32 and 48 (4 × 4 = 16), plus AgreementSearch at 16, 24 and 32 and
    ''' AgreementSerach48, with no Icon or Svg form.
    ''' </summary>
    Public Shared ReadOnly Property Agreement16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Agreement16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Agreement24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Agreement24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Agreement32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Agreement32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Agreement48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Agreement48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AgreementAdd has all four sizes, unlike AccountAdd, which stops at 32.
    ''' </summary>
    Public Shared ReadOnly Property AgreementAdd16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementAdd16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementAdd24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementAdd24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementAdd32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementAdd32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementAdd48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementAdd48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AgreementMonitor has no Add, Remove or Search variants of its own; its four entries stand
    ''' alone.
    ''' </summary>
    Public Shared ReadOnly Property AgreementMonitor16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementMonitor16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementMonitor24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementMonitor24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementMonitor32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementMonitor32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementMonitor48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementMonitor48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AgreementRemove has all four sizes, unlike AccountRemove and AnnouncementRemove, which stop
    ''' at 32.
    ''' </summary>
    Public Shared ReadOnly Property AgreementRemove16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementRemove16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementRemove24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementRemove24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementRemove32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementRemove32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementRemove48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementRemove48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AgreementSearch has keys at 16, 24 and 32; the 48 size is read by AgreementSerach48 below
    ''' under that spelling.
    ''' </summary>
    Public Shared ReadOnly Property AgreementSearch16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementSearch16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementSearch24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementSearch24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AgreementSearch32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementSearch32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Property and key are both spelled AgreementSerach48, so a key built as "AgreementSearch"
    ''' &amp; "48" is not the key this property reads; code that forms keys from a family name and a
    ''' size needs this spelling for the 48 case.
    ''' </summary>
    Public Shared ReadOnly Property AgreementSerach48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AgreementSerach48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The Announcement block has 12 properties: Announcement at four sizes, AnnouncementAdd and
    ''' AnnouncementRemove at 16, 24 and 32 each, and two separate Svg entries.
    ''' </summary>
    Public Shared ReadOnly Property Announcement16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Announcement16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Announcement24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Announcement24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Announcement32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Announcement32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Announcement48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Announcement48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AnnouncementAdd stops at 32, so there is no AnnouncementAdd48 to pair with Announcement48.
    ''' </summary>
    Public Shared ReadOnly Property AnnouncementAdd16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementAdd16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AnnouncementAdd24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementAdd24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AnnouncementAdd32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementAdd32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AnnouncementGeneralTypeSvg has no Bitmap counterpart here and is a separate entry from
    ''' AnnouncementSvg, so the two vector images can differ.
    ''' </summary>
    Public Shared ReadOnly Property AnnouncementGeneralTypeSvg() As SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementGeneralTypeSvg", resourceCulture)
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' AnnouncementRemove, like AnnouncementAdd, has entries at 16, 24 and 32 only.
    ''' </summary>
    Public Shared ReadOnly Property AnnouncementRemove16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementRemove16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AnnouncementRemove24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementRemove24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AnnouncementRemove32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementRemove32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AnnouncementSvg is the vector form that sits alongside Announcement16 to Announcement48; it
    ''' is read from its own key, not derived from them.
    ''' </summary>
    Public Shared ReadOnly Property AnnouncementSvg() As SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("AnnouncementSvg", resourceCulture)
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' Approve has four Bitmap sizes plus ApproveSvg, the same raster-and-vector pairing as Add.
    ''' </summary>
    Public Shared ReadOnly Property Approve16() As Bitmap
        Get
            ' Example: with Culture set to fr-CA and only neutral resources holding Approve16,
            ' this lookup tries fr-CA, then fr, then the neutral set, and returns the neutral
            ' image.
            Dim obj As Object = ResourceManager.GetObject("Approve16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Approve24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Approve24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Approve32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Approve32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Approve48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Approve48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' ApproveSvg is independent of the four Approve Bitmaps, so updating one form does not update
    ''' the other.
    ''' </summary>
    Public Shared ReadOnly Property ApproveSvg() As SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("ApproveSvg", resourceCulture)
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' The Arrow block has 16 properties, four directions times four sizes; each direction is its
    ''' own entry, so no code here rotates or flips one arrow to make another.
    ''' </summary>
    Public Shared ReadOnly Property ArrowDown16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowDown16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowDown24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowDown24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowDown32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowDown32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowDown48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowDown48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' ArrowLeft16 to ArrowLeft48 read their own keys; a change to the ArrowRight images has no
    ''' effect on them.
    ''' </summary>
    Public Shared ReadOnly Property ArrowLeft16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowLeft16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowLeft24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowLeft24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowLeft32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowLeft32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowLeft48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowLeft48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' ArrowRight has the same four sizes as the other directions, so any direction can be asked
    ''' for at 16, 24, 32 or 48.
    ''' </summary>
    Public Shared ReadOnly Property ArrowRight16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowRight16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowRight24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowRight24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowRight32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowRight32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowRight48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowRight48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' ArrowUp completes the four directions; none of the arrows has an Svg or Icon form in this
    ''' class.
    ''' </summary>
    Public Shared ReadOnly Property ArrowUp16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowUp16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowUp24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowUp24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowUp32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowUp32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property ArrowUp48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ArrowUp48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The Attachment block has 25 properties: Attachment, AttachmentAdd, AttachmentDownload,
    ''' AttachmentEdit, AttachmentRemove and AttachmentSearch at 16, 24, 32 and 48 (6 × 4 = 24),
    ''' plus AttachmentSvg.
    ''' </summary>
    Public Shared ReadOnly Property Attachment16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Attachment16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Attachment24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Attachment32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Attachment48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Attachment48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AttachmentAdd has all four sizes, so every Attachment variant can be requested at 48, unlike
    ''' the Account and Announcement variants.
    ''' </summary>
    Public Shared ReadOnly Property AttachmentAdd16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentAdd16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentAdd24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentAdd24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentAdd32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentAdd32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentAdd48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentAdd48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AttachmentDownload is the only Download family in this class.
    ''' </summary>
    Public Shared ReadOnly Property AttachmentDownload16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentDownload16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentDownload24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentDownload24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentDownload32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentDownload32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentDownload48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentDownload48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AttachmentEdit is likewise the only Edit family here; no other family has an Edit variant.
    ''' </summary>
    Public Shared ReadOnly Property AttachmentEdit16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentEdit16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentEdit24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentEdit24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentEdit32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentEdit32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentEdit48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentEdit48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AttachmentRemove follows the four-size layout of the other Attachment variants.
    ''' </summary>
    Public Shared ReadOnly Property AttachmentRemove16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentRemove16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentRemove24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentRemove24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentRemove32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentRemove32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentRemove48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentRemove48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AttachmentSearch keeps the usual spelling at every size, including 48, unlike the Agreement
    ''' search keys.
    ''' </summary>
    Public Shared ReadOnly Property AttachmentSearch16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentSearch16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentSearch24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentSearch24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentSearch32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentSearch32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property AttachmentSearch48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentSearch48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' AttachmentSvg is the only vector entry in the Attachment block; the Add, Download, Edit,
    ''' Remove and Search variants have Bitmap forms only.
    ''' </summary>
    Public Shared ReadOnly Property AttachmentSvg() As SvgImage
        Get
            Dim obj As Object = ResourceManager.GetObject("AttachmentSvg", resourceCulture)
            Return CType(obj, SvgImage)
        End Get
    End Property

    ''' <summary>
    ''' Like AccountReconciliation, Audit is an Icon, while Audit16 to Audit48 are independent
    ''' Bitmap entries.
    ''' </summary>
    Public Shared ReadOnly Property Audit() As Icon
        Get
            ' The key has no size suffix, which is what tells this Icon entry apart from Audit16
            ' to Audit48.
            Dim obj As Object = ResourceManager.GetObject("Audit", resourceCulture)
            ' Icon.ToBitmap gives a Bitmap from this result where a Bitmap-typed slot needs the
            ' Icon's picture, as with AccountReconciliation.
            Return CType(obj, Icon)
        End Get
    End Property

    ''' <summary>
    ''' Audit16 is read from its own Bitmap key; an Icon, though it can hold several sizes, is not
    ''' consulted here.
    ''' </summary>
    Public Shared ReadOnly Property Audit16() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Audit16", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Audit24() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Audit24", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Audit32() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Audit32", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    Public Shared ReadOnly Property Audit48() As Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Audit48", resourceCulture)
            Return CType(obj, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' BMS_Icon is the Icon form. BMS_Icon_16 below is a separate Bitmap entry whose key uses
    ''' an underscore before the size, unlike the other sized keys, so a key built from the
    ''' usual name-plus-size pattern will not find it.
    ''' </summary>
    Public Shared ReadOnly Property BMS_Icon() As Icon
        Get
            ' BMS_Icon is the third Icon-typed property in the class, after AccountReconciliation
            ' and Audit, and like them it takes the bare family name as its key.
            Dim obj As Object = ResourceManager.GetObject("BMS_Icon", resourceCulture)
            Return CType(obj, Icon)
        End Get
    End Property

    Public Shared ReadOnly Property BMS_Icon_16() As Bitmap
        Get
            ' BMS_Icon_16 is the only sized Bitmap for BMS_Icon; the class has no 24, 32 or 48
            ' entries for it.
            Dim obj As Object = ResourceManager.GetObject("BMS_Icon_16", resourceCulture)
            ' This is the last property; any image added to the class takes the same
            ' GetObject-and-CType form as the ones above.
            Return CType(obj, Bitmap)
        End Get
    End Property
End Class
