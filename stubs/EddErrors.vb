' Stand-in for the host program's library (EarthSoft.EDP), which can't be had here: the error
' codes that the handler raises and explains.
Namespace EarthSoft.EDP

    ''' <summary>
    ''' Error codes. The format's own codes are numbered from 1 (the handler's ErrorMessage explains
    ''' them and its CType(n, EddErrors) calls name them); the host's own codes lie above 99.
    ''' </summary>
    Public Enum EddErrors
        ERR01 = 1
        ERR02 = 2
        ERR15 = 15
        ERR18 = 18
        ERR19 = 19
        ERR66 = 66
        ForeignKeyError = 100
        InvalidValue = 101
        LogicalOrContextualError = 102
        MatrixAndMediumNotValid = 103
        OriginalSampleRequiredForQCType = 104
        RequiredValueMissing = 105
        UnitsMustBeIncludedWithTheirValueData = 106
        WarnUnanticipatedValue = 107
    End Enum

End Namespace
