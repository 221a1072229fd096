' Stand-in for Adobe InDesign's scripting objects: a host program that can't be had here.
' It keeps the documents, pages and placed items in memory, as one application shared by every
' CreateObject("InDesign.Application") in the process, and Export writes a plain-text listing
' of the document instead of rendering a PDF.

<Runtime.InteropServices.ProgId("InDesign.Application")>
Public Class Application
    Private Shared ReadOnly openDocuments As New Documents()
    Friend Shared ReadOnly PlacePreferences As New PDFPlacePreferences()
    Friend Shared ReadOnly ExportPreferences As New PDFExportPreferences()

    Public ReadOnly Property Documents As Documents
        Get
            Return openDocuments
        End Get
    End Property

    ''' <summary>The last document added; a COM error, as from InDesign, when none is open.</summary>
    Public ReadOnly Property ActiveDocument As Document
        Get
            If openDocuments.List.Count = 0 Then Throw New COMException("No document is open.", &H80004005)
            Return openDocuments.List(openDocuments.List.Count - 1)
        End Get
    End Property

    Public ReadOnly Property PDFPlacePreferences As PDFPlacePreferences
        Get
            Return PlacePreferences
        End Get
    End Property

    Public ReadOnly Property PDFExportPreferences As PDFExportPreferences
        Get
            Return ExportPreferences
        End Get
    End Property
End Class

Public Class Documents
    Friend ReadOnly List As New List(Of Document)

    ''' <summary>A new document has one page.</summary>
    Public Function Add(ByVal showingWindow As Boolean) As Document
        Dim document As New Document()
        List.Add(document)
        Return document
    End Function
End Class

Public Class PDFPlacePreferences
    Public Property PageNumber As Integer
    Public Property PDFCrop As idPDFCrop
    Public Property TransparentBackground As Boolean
End Class

''' <summary>Every preference starts unset (Nothing); Export lists those that were set.</summary>
Public Class PDFExportPreferences
    Public Property PageRange As String
    Public Property StandardsCompliance As idPDFXStandards?
    Public Property AcrobatCompatibility As idAcrobatCompatibility?
    Public Property ColorBitmapSampling As idSampling?
    Public Property GrayscaleBitmapSampling As idSampling?
    Public Property MonochromeBitmapSampling As idSampling?
    Public Property ColorBitmapCompression As idBitmapCompression?
    Public Property GrayscaleBitmapCompression As idBitmapCompression?
    Public Property MonochromeBitmapCompression As idMonoBitmapCompression?
    Public Property ColorBitmapQuality As idCompressionQuality?
    Public Property GrayscaleBitmapQuality As idCompressionQuality?
    Public Property ColorBitmapSamplingDPI As Integer?
    Public Property ThresholdToCompressColor As Integer?
    Public Property GrayscaleBitmapSamplingDPI As Integer?
    Public Property ThresholdToCompressGray As Integer?
    Public Property MonochromeBitmapSamplingDPI As Integer?
    Public Property ThresholdToCompressMonochrome As Integer?
    Public Property CompressTextAndLineArt As Boolean?
    Public Property CropImagesToFrames As Boolean?
    Public Property GenerateThumbnails As Boolean?
    Public Property PageInformationMarks As Boolean?
    Public Property BleedMarks As Boolean?
    Public Property UseDocumentBleedWithPDF As Boolean?
    Public Property BleedBottom As Double?
    Public Property BleedInside As Double?
    Public Property BleedOutside As Double?
    Public Property BleedTop As Double?
    Public Property CropMarks As Boolean?
    Public Property RegistrationMarks As Boolean?
    Public Property PDFMarkType As idMarkTypes?
    Public Property PrinterMarkWeight As idPDFMarkWeight?
    Public Property ColorBars As Boolean?
    Public Property ExportLayers As Boolean?
    Public Property ExportGuidesAndGrids As Boolean?
    Public Property SimulateOverprint As Boolean?
End Class
