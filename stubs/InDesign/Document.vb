' Stand-in for Adobe InDesign's document, pages and page items (see Application.vb): they are
' kept in memory, and Export writes a plain-text listing instead of a PDF.

Public Class Document
    Public ReadOnly Property ViewPreferences As New ViewPreferences()
    Public ReadOnly Property DocumentPreferences As DocumentPreferences
    Public ReadOnly Property Pages As New Pages()

    Public Sub New()
        DocumentPreferences = New DocumentPreferences(ViewPreferences)
    End Sub

    ''' <summary>Writes the document and every export preference that was set to fileName as text.</summary>
    Public Sub Export(ByVal format As idExportFormat, ByVal fileName As String)
        Dim preferences As DocumentPreferences = DocumentPreferences
        Dim lines As New List(Of String) From {
            "Export: " & format.ToString(),
            "Units: " & ViewPreferences.HorizontalMeasurementUnits.ToString() & " x " & ViewPreferences.VerticalMeasurementUnits.ToString(),
            "Page size: " & CStr(preferences.PageWidth) & " x " & CStr(preferences.PageHeight),
            "Bleed: uniform " & CStr(preferences.DocumentBleedUniformSize) & ", top " & CStr(preferences.DocumentBleedTopOffset) &
                ", bottom " & CStr(preferences.DocumentBleedBottomOffset) & ", inside " & CStr(preferences.DocumentBleedInsideOrLeftOffset) &
                ", outside " & CStr(preferences.DocumentBleedOutsideOrRightOffset),
            "Facing pages: " & CStr(preferences.FacingPages)}
        For number As Integer = 1 To Pages.List.Count
            lines.Add("Page " & CStr(number))
            For Each item As PageItem In Pages.List(number - 1).PageItems.List
                lines.Add("  " & item.Describe())
            Next
        Next
        For Each setting As Reflection.PropertyInfo In GetType(PDFExportPreferences).GetProperties()
            Dim value As Object = setting.GetValue(Application.ExportPreferences)
            If value IsNot Nothing Then lines.Add(setting.Name & ": " & value.ToString())
        Next
        File.WriteAllLines(fileName, lines)
    End Sub
End Class

Public Class ViewPreferences
    Public Property HorizontalMeasurementUnits As idMeasurementUnits
    Public Property VerticalMeasurementUnits As idMeasurementUnits
End Class

Public Class DocumentPreferences
    Private ReadOnly view As ViewPreferences
    ' The page size in millimetres.
    Private width As Double = 210
    Private height As Double = 297

    Friend Sub New(ByVal view As ViewPreferences)
        Me.view = view
    End Sub

    Public Property DocumentBleedUniformSize As Boolean
    Public Property DocumentBleedTopOffset As Double
    Public Property DocumentBleedBottomOffset As Double
    Public Property DocumentBleedInsideOrLeftOffset As Double
    Public Property DocumentBleedOutsideOrRightOffset As Double
    Public Property FacingPages As Boolean

    ''' <summary>
    ''' Takes a number in the document's units or text with a unit ("210mm"), and reads back as a
    ''' number in the document's units.
    ''' </summary>
    Public Property PageWidth As Object
        Get
            Return width / Millimetres(view.HorizontalMeasurementUnits)
        End Get
        Set(ByVal value As Object)
            width = ToMillimetres(value, view.HorizontalMeasurementUnits)
        End Set
    End Property

    Public Property PageHeight As Object
        Get
            Return height / Millimetres(view.VerticalMeasurementUnits)
        End Get
        Set(ByVal value As Object)
            height = ToMillimetres(value, view.VerticalMeasurementUnits)
        End Set
    End Property

    ''' <summary>A number in units, or in the unit that follows it (mm, cm, in, pt, p or ha).</summary>
    Private Shared Function ToMillimetres(ByVal value As Object, ByVal units As idMeasurementUnits) As Double
        Dim text As String = CStr(value)
        Select Case LCase(text.TrimStart("0123456789.+- ".ToCharArray()).Trim())
            Case "mm" : units = idMeasurementUnits.idMillimeters
            Case "cm" : units = idMeasurementUnits.idCentimeters
            Case "in" : units = idMeasurementUnits.idInches
            Case "pt" : units = idMeasurementUnits.idPoints
            Case "p" : units = idMeasurementUnits.idPicas
            Case "ha" : units = idMeasurementUnits.idHa
        End Select
        Return Val(text) * Millimetres(units)
    End Function

    Private Shared Function Millimetres(ByVal units As idMeasurementUnits) As Double
        Select Case units
            Case idMeasurementUnits.idPoints : Return 25.4 / 72
            Case idMeasurementUnits.idPicas : Return 25.4 / 6
            Case idMeasurementUnits.idInches : Return 25.4
            Case idMeasurementUnits.idCentimeters : Return 10
            Case idMeasurementUnits.idHa : Return 0.25
            Case Else : Return 1
        End Select
    End Function
End Class

Public Class Pages
    Friend ReadOnly List As New List(Of Page) From {New Page()}

    ''' <summary>Counts from 1; an error out of range.</summary>
    Public Function Item(ByVal index As Integer) As Page
        Return List(index - 1)
    End Function

    ''' <summary>Inserts a new page after the given one.</summary>
    Public Function Add(ByVal at As idLocationOptions, ByVal reference As Page) As Page
        Dim page As New Page()
        List.Insert(List.IndexOf(reference) + 1, page)
        Return page
    End Function
End Class

Public Class MarginPreferences
    Public Property Left As Double
    Public Property Right As Double
    Public Property Top As Double
    Public Property Bottom As Double
End Class

Public Class Page
    Public ReadOnly Property MarginPreferences As New MarginPreferences()
    Public ReadOnly Property PageItems As New PageItems()

    ''' <summary>
    ''' Puts the file in front on this page at placePoint {x, y}; a PDF takes the page number and
    ''' crop of the application's PDFPlacePreferences. A COM error, as from InDesign, when the file
    ''' does not exist or is not of an image or PDF format that InDesign places.
    ''' </summary>
    Public Sub Place(ByVal fileName As String, ByVal placePoint As Object())
        Dim placeable() As String = {".pdf", ".ai", ".eps", ".psd", ".tif", ".tiff", ".jpg", ".jpeg", ".png", ".gif", ".bmp"}
        Dim extension As String = LCase(Path.GetExtension(fileName))
        If Not File.Exists(fileName) OrElse Not placeable.Contains(extension) Then
            Throw New COMException("The file can't be placed: " & fileName, &H80004005)
        End If
        Dim item As New PageItem(PageItems, fileName, placePoint)
        If extension = ".pdf" Then
            item.PDFPage = Application.PlacePreferences.PageNumber & " (" & Application.PlacePreferences.PDFCrop.ToString() & ")"
        End If
        PageItems.List.Insert(0, item)
    End Sub
End Class

Public Class PageItems
    ''' <summary>The front item first.</summary>
    Friend ReadOnly List As New List(Of PageItem)

    Public Function Item(ByVal index As Integer) As PageItem
        Return List(index - 1)
    End Function
End Class

Public Class PageItem
    Private ReadOnly owner As PageItems
    Private ReadOnly fileName As String
    Private placePoint As Object()
    Private angle As Double
    Friend PDFPage As String = "-"

    Friend Sub New(ByVal owner As PageItems, ByVal fileName As String, ByVal placePoint As Object())
        Me.owner = owner
        Me.fileName = fileName
        Me.placePoint = placePoint
    End Sub

    ''' <summary>{top, left, bottom, right}</summary>
    Public Property VisibleBounds As Object()

    Public Sub Rotate(ByVal angle As Double)
        Me.angle += angle
    End Sub

    ''' <summary>Puts a copy of this item in front, at the given point.</summary>
    Public Sub Duplicate(ByVal placePoint As Object())
        Dim copy As PageItem = DirectCast(MemberwiseClone(), PageItem)
        copy.placePoint = placePoint
        owner.List.Insert(0, copy)
    End Sub

    Friend Function Describe() As String
        Return "file " & fileName & ", PDF page " & PDFPage & ", point " & Join(placePoint, ",") &
            ", bounds " & If(VisibleBounds Is Nothing, "-", Join(VisibleBounds, ",")) & ", angle " & CStr(angle)
    End Function
End Class
