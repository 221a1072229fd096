' Stand-in for Adobe InDesign's scripting enumerations (see Application.vb): only the members that
' the program names.

Public Enum idMeasurementUnits
    ''' <summary>
    ''' Members here count from 0 upward, unlike InDesign, whose enumeration members carry their own
    ''' fixed numeric codes.
    ''' </summary>
    idPoints
    idPicas
    idInches
    idMillimeters
    idCentimeters
    idHa
End Enum

Public Enum idPDFCrop
    idCropArt
    idCropMedia
    idCropTrim
End Enum

Public Enum idLocationOptions
    idAfter
End Enum

Public Enum idPDFXStandards
    idNone
    idPDFX1a2001Standard
    idPDFX1a2003Standard
    idPDFX32002Standard
    idPDFX32003Standard
End Enum

Public Enum idAcrobatCompatibility
    idAcrobat4
    idAcrobat5
    idAcrobat6
    idAcrobat7
End Enum

Public Enum idSampling
    idNone
    idDownsample
    idSubsample
    idBicubicDownsample
End Enum

Public Enum idBitmapCompression
    idNone
    idAutomaticJPEG
    idJPEG
    idZip
End Enum

Public Enum idMonoBitmapCompression
    idNone
    idCCIT3
    idCCIT4
    idZip
    idRunLength
End Enum

Public Enum idCompressionQuality
    idMinimum
    idLow
    idMedium
    idHigh
    idMaximum
End Enum

Public Enum idMarkTypes
    idDefault
    idJMarkWithCircle
    idJMarkWithoutCircle
End Enum

Public Enum idPDFMarkWeight
    idP125pt
    idP25pt
    idP50pt
    idP05mm
    idP07mm
    idP10mm
    idP15mm
    idP20mm
    idP30mm
End Enum

Public Enum idExportFormat
    idPDFType
End Enum
