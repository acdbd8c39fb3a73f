Imports EarthSoft.EDP
Imports EarthSoft.Common.EsiLogger
Imports System.Data
Imports SELLANO.BRILEVIO.SEDD.Globals

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

#Region "AnalyteGroup_PreparationPlusCleanup"

    ''' <summary>
    ''' Returns True when the row's A_PPC_ClientMethodCode cell holds anything other than DBNull,
    ''' and False when it holds DBNull. The column is looked up by name, so if the row's table has
    ''' no such column, DataRow.IsNull throws an ArgumentException rather than returning False.
    ''' </summary>
    Public Function HasA_PPC_ClientMethodCode(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ClientMethodCode"))
    End Function

    ''' <summary>
    ''' Only nullness is tested. A description made only of spaces, or any text at all, makes this
    ''' return True, so a caller that needs real content must inspect the value itself.
    ''' </summary>
    Public Function HasA_PPC_ClientMethodModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ClientMethodModificationDescription"))
    End Function

    ''' <summary>
    ''' Every check in this class reads one column whose name is the method name without its "Has"
    ''' prefix. Renaming a column in the EDD table means changing the literal here too, and a
    ''' mismatch only shows at run time as an ArgumentException.
    ''' </summary>
    Public Function HasA_PPC_ClientMethodModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ClientMethodModificationID"))
    End Function

    ''' <summary>
    ''' A Nothing eddRow is not guarded against, so it raises a NullReferenceException before any
    ''' column is read.
    ''' </summary>
    Public Function HasA_PPC_ClientMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ClientMethodName"))
    End Function

    ''' <summary>
    ''' The column is found by string name on each call. DataColumnCollection falls back to a
    ''' case-insensitive match when no exact name matches, so a column spelled
    ''' "a_ppc_clientmethodsource" is still found, unless two columns differ only by case.
    ''' </summary>
    Public Function HasA_PPC_ClientMethodSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ClientMethodSource"))
    End Function

    ''' <summary>
    ''' A version string such as "1.0" or "0" counts as present; False comes only from a DBNull
    ''' cell, never from the content of the value.
    ''' </summary>
    Public Function HasA_PPC_ClientMethodVersion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ClientMethodVersion"))
    End Function

    ''' <summary>
    ''' A numeric zero counts as present. With A_PPC_Efficiency = 0 the cell is not DBNull, so this
    ''' returns True.
    ''' </summary>
    Public Function HasA_PPC_Efficiency(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_Efficiency"))
    End Function

    ''' <summary>
    ''' This check and HasA_PPC_InitialAmount read separate columns and never consult each other. A
    ''' row with only A_PPC_FinalAmount = 5 gives True here and False there.
    ''' </summary>
    Public Function HasA_PPC_FinalAmount(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_FinalAmount"))
    End Function

    ''' <summary>
    ''' No type or range is checked. A negative initial amount such as -3 still returns True as long
    ''' as the cell is not DBNull.
    ''' </summary>
    Public Function HasA_PPC_InitialAmount(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_InitialAmount"))
    End Function

    ''' <summary>
    ''' The check keeps no state between calls, so calling it repeatedly on the same row returns the
    ''' same answer until the cell itself is changed.
    ''' </summary>
    Public Function HasA_PPC_LabFileID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_LabFileID"))
    End Function

    ''' <summary>
    ''' This check and HasA_PPC_LabMethodName are independent. A row with an ID but no name returns
    ''' True here and False there, and any pairing rule has to be enforced by the caller.
    ''' </summary>
    Public Function HasA_PPC_LabMethodID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_LabMethodID"))
    End Function

    Public Function HasA_PPC_LabMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_LabMethodName"))
    End Function

    ''' <summary>
    ''' This check reads A_PPC_LotNumber and HasA_A_LotNumber reads A_A_LotNumber. A lot number
    ''' filled in one of these columns never makes the other method return True.
    ''' </summary>
    Public Function HasA_PPC_LotNumber(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_LotNumber"))
    End Function

    ''' <summary>
    ''' The method code, ID and name are each tested on their own column. For a row with
    ''' A_PPC_MethodCode set and A_PPC_MethodID DBNull, this returns True while HasA_PPC_MethodID
    ''' returns False.
    ''' </summary>
    Public Function HasA_PPC_MethodCode(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodCode"))
    End Function

    Public Function HasA_PPC_MethodID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodID"))
    End Function

    ''' <summary>
    ''' This check and HasA_PPC_ClientMethodModificationDescription read different columns, so the
    ''' lab-side and client-side descriptions can be present or absent independently on one row.
    ''' </summary>
    Public Function HasA_PPC_MethodModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodModificationDescription"))
    End Function

    ''' <summary>
    ''' Like every check here, the result reflects the row's current value. A cell set to DBNull
    ''' after loading makes this return False from then on.
    ''' </summary>
    Public Function HasA_PPC_MethodModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodModificationID"))
    End Function

    Public Function HasA_PPC_MethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodName"))
    End Function

    ''' <summary>
    ''' Source and version are tested separately. A row naming a source without a version gives True
    ''' here and False from HasA_PPC_MethodVersion.
    ''' </summary>
    Public Function HasA_PPC_MethodSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodSource"))
    End Function

    Public Function HasA_PPC_MethodVersion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_MethodVersion"))
    End Function

    ''' <summary>
    ''' This check and HasA_PPC_PreparationType read two different columns, so a row can carry one
    ''' type field without the other.
    ''' </summary>
    Public Function HasA_PPC_PreparationPlusCleanupType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_PreparationPlusCleanupType"))
    End Function

    Public Function HasA_PPC_PreparationType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_PreparationType"))
    End Function

    ''' <summary>
    ''' Whatever the cell holds, a date or a string that is not a date, this returns True when the
    ''' cell is not DBNull; the value is never parsed.
    ''' </summary>
    Public Function HasA_PPC_PreparedDate(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_PreparedDate"))
    End Function

    ''' <summary>
    ''' The procedure ID and the procedure name are checked on separate columns. Both must be called
    ''' if a caller needs to know that both were supplied.
    ''' </summary>
    Public Function HasA_PPC_ProcedureID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ProcedureID"))
    End Function

    Public Function HasA_PPC_ProcedureName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_ProcedureName"))
    End Function

    ''' <summary>
    ''' This is the last A_PPC_ check. Each one answers only for its own column, so knowing whether
    ''' any preparation field is present means calling them one by one.
    ''' </summary>
    Public Function HasA_PPC_Solvent(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_PPC_Solvent"))
    End Function

#End Region

#Region "AnalyteGroup_Analyte"

    ''' <summary>
    ''' The A_A_ checks work like the A_PPC_ ones: each negates IsNull on one column of the row
    ''' passed in, holds no state, and can be called in any order.
    ''' </summary>
    Public Function HasA_A_AmountAdded(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_AmountAdded"))
    End Function

    ''' <summary>
    ''' The amount and its location are independent columns. A row giving A_A_AmountAddedLocation
    ''' but a DBNull amount gets True here and False from HasA_A_AmountAdded.
    ''' </summary>
    Public Function HasA_A_AmountAddedLocation(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_AmountAddedLocation"))
    End Function

    ''' <summary>
    ''' Presence of a group ID says nothing about whether it matches any group; only the DBNull
    ''' state of the cell decides the result.
    ''' </summary>
    Public Function HasA_A_AnalyteGroupID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_AnalyteGroupID"))
    End Function

    Public Function HasA_A_AnalyteName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_AnalyteName"))
    End Function

    ''' <summary>
    ''' This check and HasA_A_AnalyteName read separate columns. A context without a name still
    ''' returns True here.
    ''' </summary>
    Public Function HasA_A_AnalyteNameContext(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_AnalyteNameContext"))
    End Function

    Public Function HasA_A_BiasErrorRatio(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_BiasErrorRatio"))
    End Function

    ''' <summary>
    ''' The calibration basis, factor and type are three separate columns, and each of these three
    ''' methods reports only on its own.
    ''' </summary>
    Public Function HasA_A_CalibrationBasis(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CalibrationBasis"))
    End Function

    Public Function HasA_A_CalibrationFactor(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CalibrationFactor"))
    End Function

    Public Function HasA_A_CalibrationType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CalibrationType"))
    End Function

    ''' <summary>
    ''' This reads A_A_ClientAnalyteName, not A_A_AnalyteName. A row with only the lab's analyte
    ''' name returns False here.
    ''' </summary>
    Public Function HasA_A_ClientAnalyteName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ClientAnalyteName"))
    End Function

    ''' <summary>
    ''' The four coefficient checks, Coeffa0 to Coeffa3, each see only their own column. A row with
    ''' a0 = 1.2, a1 = 0.98 and a2, a3 as DBNull gives True, True, False, False.
    ''' </summary>
    Public Function HasA_A_Coeffa0(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Coeffa0"))
    End Function

    Public Function HasA_A_Coeffa1(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Coeffa1"))
    End Function

    Public Function HasA_A_Coeffa2(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Coeffa2"))
    End Function

    ''' <summary>
    ''' A coefficient stored as 0 returns True, because zero is a value and not DBNull.
    ''' </summary>
    Public Function HasA_A_Coeffa3(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Coeffa3"))
    End Function

    ''' <summary>
    ''' A value and its limits are separate columns. With A_A_CoeffOfDetermination = 0.995 and
    ''' A_A_CoeffOfDeterminationLimitLow DBNull, this returns True while the limit check returns
    ''' False.
    ''' </summary>
    Public Function HasA_A_CoeffOfDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CoeffOfDetermination"))
    End Function

    Public Function HasA_A_CoeffOfDeterminationLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CoeffOfDeterminationLimitLow"))
    End Function

    Public Function HasA_A_CoeffOfDeterminationLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CoeffOfDeterminationLimitType"))
    End Function

    ''' <summary>
    ''' The correlation coefficient is tested apart from the coefficient of determination. Filling
    ''' one column does not make the other's method return True.
    ''' </summary>
    Public Function HasA_A_CorrelationCoeff(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CorrelationCoeff"))
    End Function

    Public Function HasA_A_CorrelationCoeffLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CorrelationCoeffLimitLow"))
    End Function

    Public Function HasA_A_CorrelationCoeffLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CorrelationCoeffLimitType"))
    End Function

    ''' <summary>
    ''' The counts-uncertainty group spans seven columns, from the value through its confidence
    ''' level, determination, interval type, limits and type. Each method reports one column only.
    ''' </summary>
    Public Function HasA_A_CountsUncertainty(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertainty"))
    End Function

    Public Function HasA_A_CountsUncertaintyConfidenceLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertaintyConfidenceLevel"))
    End Function

    Public Function HasA_A_CountsUncertaintyDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertaintyDetermination"))
    End Function

    Public Function HasA_A_CountsUncertaintyIntervalType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertaintyIntervalType"))
    End Function

    ''' <summary>
    ''' This check and HasA_A_CountsUncertaintyLimitLow are independent. A row with only a high
    ''' limit of 2.5 gives True here and False for the low limit.
    ''' </summary>
    Public Function HasA_A_CountsUncertaintyLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertaintyLimitHigh"))
    End Function

    Public Function HasA_A_CountsUncertaintyLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertaintyLimitLow"))
    End Function

    Public Function HasA_A_CountsUncertaintyType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_CountsUncertaintyType"))
    End Function

    ''' <summary>
    ''' Limit type and limit units are separate columns, so a type can be present while the units
    ''' are DBNull.
    ''' </summary>
    Public Function HasA_A_DetectionLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_DetectionLimitType"))
    End Function

    Public Function HasA_A_DetectionLimitUnits(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_DetectionLimitUnits"))
    End Function

    Public Function HasA_A_DifferenceErrorRatio(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_DifferenceErrorRatio"))
    End Function

    ''' <summary>
    ''' This reads A_A_Efficiency, a different column from A_PPC_Efficiency, which
    ''' HasA_PPC_Efficiency checks.
    ''' </summary>
    Public Function HasA_A_Efficiency(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Efficiency"))
    End Function

    ''' <summary>
    ''' This check and HasA_A_ExpectedResultUncertainty are separate. An expected result of 10 with
    ''' no uncertainty gives True here and False there.
    ''' </summary>
    Public Function HasA_A_ExpectedResult(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResult"))
    End Function

    Public Function HasA_A_ExpectedResultUncertainty(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertainty"))
    End Function

    Public Function HasA_A_ExpectedResultUncertaintyConfidenceLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertaintyConfidenceLevel"))
    End Function

    ''' <summary>
    ''' The expected-result uncertainty fields follow the same per-column pattern as the
    ''' counts-uncertainty ones. No method looks at more than one cell.
    ''' </summary>
    Public Function HasA_A_ExpectedResultUncertaintyDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertaintyDetermination"))
    End Function

    Public Function HasA_A_ExpectedResultUncertaintyIntervalType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertaintyIntervalType"))
    End Function

    Public Function HasA_A_ExpectedResultUncertaintyLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertaintyLimitHigh"))
    End Function

    Public Function HasA_A_ExpectedResultUncertaintyLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertaintyLimitLow"))
    End Function

    Public Function HasA_A_ExpectedResultUncertaintyType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ExpectedResultUncertaintyType"))
    End Function

    ''' <summary>
    ''' Any non-DBNull value counts, including a Boolean False stored in the cell; only DBNull gives
    ''' False.
    ''' </summary>
    Public Function HasA_A_Inclusion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Inclusion"))
    End Function

    ''' <summary>
    ''' This check and its LimitHigh, LimitLow and LimitType partners read four columns. A result of
    ''' 7 with only a low limit of 5 gives True, False, True, False.
    ''' </summary>
    Public Function HasA_A_IntermediateResult(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_IntermediateResult"))
    End Function

    Public Function HasA_A_IntermediateResultLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_IntermediateResultLimitHigh"))
    End Function

    Public Function HasA_A_IntermediateResultLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_IntermediateResultLimitLow"))
    End Function

    Public Function HasA_A_IntermediateResultLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_IntermediateResultLimitType"))
    End Function

    ''' <summary>
    ''' The lab analyte ID is tested on its own column, separate from the analyte name and the
    ''' client analyte name.
    ''' </summary>
    Public Function HasA_A_LabAnalyteID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_LabAnalyteID"))
    End Function

    Public Function HasA_A_LotNumber(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_LotNumber"))
    End Function

    ''' <summary>
    ''' The mass value and its three limit columns are checked independently. A row with
    ''' A_A_MassLimitLow = 10 and a DBNull high limit gives True for the low limit and False for the
    ''' high one.
    ''' </summary>
    Public Function HasA_A_Mass(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Mass"))
    End Function

    Public Function HasA_A_MassLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MassLimitHigh"))
    End Function

    Public Function HasA_A_MassLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MassLimitLow"))
    End Function

    Public Function HasA_A_MassLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MassLimitType"))
    End Function

    ''' <summary>
    ''' This reads A_A_MeanCalibrationFactor, a different column from A_A_CalibrationFactor. Either
    ''' can be present without the other.
    ''' </summary>
    Public Function HasA_A_MeanCalibrationFactor(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MeanCalibrationFactor"))
    End Function

    ''' <summary>
    ''' This check and HasA_A_RRF read separate columns. A mean value can be reported with no single
    ''' value, and the reverse also holds.
    ''' </summary>
    Public Function HasA_A_MeanRRF(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MeanRRF"))
    End Function

    Public Function HasA_A_MeanRRFLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MeanRRFLimitLow"))
    End Function

    Public Function HasA_A_MeanRRFLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_MeanRRFLimitType"))
    End Function

    ''' <summary>
    ''' This check and HasA_A_PeakID are independent, so a peak value without an ID gives True here
    ''' and False there.
    ''' </summary>
    Public Function HasA_A_Peak(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Peak"))
    End Function

    Public Function HasA_A_PeakID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PeakID"))
    End Function

    ''' <summary>
    ''' This check and its LimitHigh and LimitType partners each read only their own column. No
    ''' check compares the value against the limit.
    ''' </summary>
    Public Function HasA_A_PercentBreakdown(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentBreakdown"))
    End Function

    Public Function HasA_A_PercentBreakdownLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentBreakdownLimitHigh"))
    End Function

    Public Function HasA_A_PercentBreakdownLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentBreakdownLimitType"))
    End Function

    ''' <summary>
    ''' The percent-difference value is tested separately from its high, low and type limit columns
    ''' that follow.
    ''' </summary>
    Public Function HasA_A_PercentDifference(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentDifference"))
    End Function

    Public Function HasA_A_PercentDifferenceLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentDifferenceLimitHigh"))
    End Function

    Public Function HasA_A_PercentDifferenceLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentDifferenceLimitLow"))
    End Function

    Public Function HasA_A_PercentDifferenceLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentDifferenceLimitType"))
    End Function

    Public Function HasA_A_PercentMatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentMatch"))
    End Function

    ''' <summary>
    ''' This reads the limit-type column for percent recovery, while HasA_A_PercentRecoveryType
    ''' reads a separate type column.
    ''' </summary>
    Public Function HasA_A_PercentRecoveryLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentRecoveryLimitType"))
    End Function

    Public Function HasA_A_PercentRecoveryType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentRecoveryType"))
    End Function

    ''' <summary>
    ''' The percent-RSD value and its three limit columns are independent. A value of 12.5 with no
    ''' limits returns True here and False from each limit check.
    ''' </summary>
    Public Function HasA_A_PercentRSD(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentRSD"))
    End Function

    Public Function HasA_A_PercentRSDLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentRSDLimitHigh"))
    End Function

    Public Function HasA_A_PercentRSDLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentRSDLimitLow"))
    End Function

    Public Function HasA_A_PercentRSDLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_PercentRSDLimitType"))
    End Function

    ''' <summary>
    ''' Quantitation basis, limit type and limit units are three separate columns, each with its own
    ''' check.
    ''' </summary>
    Public Function HasA_A_QuantitationBasis(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_QuantitationBasis"))
    End Function

    Public Function HasA_A_QuantitationLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_QuantitationLimitType"))
    End Function

    Public Function HasA_A_QuantitationLimitUnits(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_QuantitationLimitUnits"))
    End Function

    ''' <summary>
    ''' This reports only on the reporting-limit type column, not on any reporting-limit value.
    ''' </summary>
    Public Function HasA_A_ReportingLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ReportingLimitType"))
    End Function

    ''' <summary>
    ''' Like every value check in this class, a response of 0 returns True because it is not DBNull.
    ''' </summary>
    Public Function HasA_A_Response(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_Response"))
    End Function

    Public Function HasA_A_ResponseLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResponseLimitHigh"))
    End Function

    Public Function HasA_A_ResponseLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResponseLimitLow"))
    End Function

    Public Function HasA_A_ResponseLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResponseLimitType"))
    End Function

    ''' <summary>
    ''' The result limits and limit type are tested without reading any result value, so they can be
    ''' True on a row whose result cell is DBNull.
    ''' </summary>
    Public Function HasA_A_ResultLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultLimitHigh"))
    End Function

    Public Function HasA_A_ResultLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultLimitLow"))
    End Function

    Public Function HasA_A_ResultLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultLimitType"))
    End Function

    ''' <summary>
    ''' The result-uncertainty fields are split across seven columns, covering confidence level,
    ''' determination, interval type, limits, type and units. Each method answers for one.
    ''' </summary>
    Public Function HasA_A_ResultUncertaintyConfidenceLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyConfidenceLevel"))
    End Function

    Public Function HasA_A_ResultUncertaintyDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyDetermination"))
    End Function

    Public Function HasA_A_ResultUncertaintyIntervalType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyIntervalType"))
    End Function

    Public Function HasA_A_ResultUncertaintyLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyLimitHigh"))
    End Function

    Public Function HasA_A_ResultUncertaintyLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyLimitLow"))
    End Function

    Public Function HasA_A_ResultUncertaintyType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyType"))
    End Function

    ''' <summary>
    ''' Units count as present for any non-DBNull content; the text is not checked against a list of
    ''' units.
    ''' </summary>
    Public Function HasA_A_ResultUncertaintyUnits(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_ResultUncertaintyUnits"))
    End Function

    ''' <summary>
    ''' This check and HasA_A_RPDType read different columns: one holds the limit type, the other
    ''' the RPD type.
    ''' </summary>
    Public Function HasA_A_RPDLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_RPDLimitType"))
    End Function

    Public Function HasA_A_RPDType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_RPDType"))
    End Function

    ''' <summary>
    ''' The RRF value and its low limit and limit type are separate columns. RRF = 0.05 with no low
    ''' limit gives True here and False from HasA_A_RRFLimitLow.
    ''' </summary>
    Public Function HasA_A_RRF(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_RRF"))
    End Function

    Public Function HasA_A_RRFLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_RRFLimitLow"))
    End Function

    Public Function HasA_A_RRFLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_RRFLimitType"))
    End Function

    ''' <summary>
    ''' The standard's concentration, final amount, ID and source are four separate columns, so one
    ''' can be present without the others.
    ''' </summary>
    Public Function HasA_A_StandardConcentration(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_StandardConcentration"))
    End Function

    Public Function HasA_A_StandardDeviation(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_StandardDeviation"))
    End Function

    Public Function HasA_A_StandardFinalAmount(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_StandardFinalAmount"))
    End Function

    Public Function HasA_A_StandardID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_StandardID"))
    End Function

    Public Function HasA_A_StandardSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_StandardSource"))
    End Function

    ''' <summary>
    ''' The tailing factor and its high limit and limit type are independent checks; no comparison
    ''' between value and limit happens here.
    ''' </summary>
    Public Function HasA_A_TailingFactor(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_TailingFactor"))
    End Function

    Public Function HasA_A_TailingFactorLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_TailingFactorLimitHigh"))
    End Function

    Public Function HasA_A_TailingFactorLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_TailingFactorLimitType"))
    End Function

    ''' <summary>
    ''' This is the last A_A_ check. It returns True for any non-DBNull weighting factor, zero
    ''' included.
    ''' </summary>
    Public Function HasA_A_WeightingFactor(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("A_A_WeightingFactor"))
    End Function

#End Region

#Region "AnalyteGroupAnalyte_Analyte"
    ''' <summary>
    ''' The AG_A_ checks reuse many A_A_ suffixes but read columns prefixed AG_A_.
    ''' HasAG_A_AmountAdded and HasA_A_AmountAdded can therefore disagree for the same row.
    ''' </summary>
    Public Function HasAG_A_AmountAdded(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_AmountAdded"))
    End Function

    Public Function HasAG_A_AmountAddedLocation(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_AmountAddedLocation"))
    End Function

    ''' <summary>
    ''' This reads AG_A_AnalyteGroupID. A group ID filled only in A_A_AnalyteGroupID makes this
    ''' return False.
    ''' </summary>
    Public Function HasAG_A_AnalyteGroupID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_AnalyteGroupID"))
    End Function

    ''' <summary>
    ''' As in the other regions, a name column missing from the table raises an ArgumentException
    ''' from IsNull instead of yielding False.
    ''' </summary>
    Public Function HasAG_A_AnalyteName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_AnalyteName"))
    End Function

    Public Function HasAG_A_AnalyteNameContext(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_AnalyteNameContext"))
    End Function

    Public Function HasAG_A_BiasErrorRatio(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_BiasErrorRatio"))
    End Function

    Public Function HasAG_A_CalibrationBasis(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CalibrationBasis"))
    End Function

    ''' <summary>
    ''' The calibration factor is checked alone; its basis and type have their own methods in this
    ''' region.
    ''' </summary>
    Public Function HasAG_A_CalibrationFactor(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CalibrationFactor"))
    End Function

    Public Function HasAG_A_CalibrationType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CalibrationType"))
    End Function

    ''' <summary>
    ''' This reads the client analyte ID column and is separate from HasAG_A_ClientAnalyteName. An
    ''' ID without a name returns True here only.
    ''' </summary>
    Public Function HasAG_A_ClientAnalyteID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ClientAnalyteID"))
    End Function

    Public Function HasAG_A_ClientAnalyteName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ClientAnalyteName"))
    End Function

    ''' <summary>
    ''' The AG_A_ coefficient checks behave like the A_A_ ones. Coeffa0 = 0 returns True, and each
    ''' coefficient is tested on its own.
    ''' </summary>
    Public Function HasAG_A_Coeffa0(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Coeffa0"))
    End Function

    Public Function HasAG_A_Coeffa1(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Coeffa1"))
    End Function

    Public Function HasAG_A_Coeffa2(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Coeffa2"))
    End Function

    Public Function HasAG_A_Coeffa3(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Coeffa3"))
    End Function

    ''' <summary>
    ''' The coefficient of determination and its low limit and limit type are independent columns,
    ''' each with its own check.
    ''' </summary>
    Public Function HasAG_A_CoeffOfDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CoeffOfDetermination"))
    End Function

    Public Function HasAG_A_CoeffOfDeterminationLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CoeffOfDeterminationLimitLow"))
    End Function

    Public Function HasAG_A_CoeffOfDeterminationLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CoeffOfDeterminationLimitType"))
    End Function

    Public Function HasAG_A_CorrelationCoeff(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CorrelationCoeff"))
    End Function

    Public Function HasAG_A_CorrelationCoeffLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CorrelationCoeffLimitLow"))
    End Function

    Public Function HasAG_A_CorrelationCoeffLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CorrelationCoeffLimitType"))
    End Function

    ''' <summary>
    ''' The counts uncertainty and its six related columns are each tested alone; a value without a
    ''' confidence level gives True here and False there.
    ''' </summary>
    Public Function HasAG_A_CountsUncertainty(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertainty"))
    End Function

    Public Function HasAG_A_CountsUncertaintyConfidenceLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertaintyConfidenceLevel"))
    End Function

    Public Function HasAG_A_CountsUncertaintyDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertaintyDetermination"))
    End Function

    Public Function HasAG_A_CountsUncertaintyIntervalType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertaintyIntervalType"))
    End Function

    Public Function HasAG_A_CountsUncertaintyLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertaintyLimitHigh"))
    End Function

    Public Function HasAG_A_CountsUncertaintyLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertaintyLimitLow"))
    End Function

    Public Function HasAG_A_CountsUncertaintyType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUncertaintyType"))
    End Function

    ''' <summary>
    ''' Counts units are tested on their own column, apart from every counts-uncertainty field, so
    ''' units can be present with no uncertainty reported.
    ''' </summary>
    Public Function HasAG_A_CountsUnits(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_CountsUnits"))
    End Function

    Public Function HasAG_A_DetectionLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_DetectionLimitType"))
    End Function

    Public Function HasAG_A_DetectionLimitUnits(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_DetectionLimitUnits"))
    End Function

    Public Function HasAG_A_DifferenceErrorRatio(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_DifferenceErrorRatio"))
    End Function

    Public Function HasAG_A_Efficiency(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Efficiency"))
    End Function

    ''' <summary>
    ''' An expected result of 0 counts as present. Only a DBNull AG_A_ExpectedResult gives False.
    ''' </summary>
    Public Function HasAG_A_ExpectedResult(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResult"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertainty(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertainty"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertaintyConfidenceLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertaintyConfidenceLevel"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertaintyDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertaintyDetermination"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertaintyIntervalType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertaintyIntervalType"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertaintyLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertaintyLimitHigh"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertaintyLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertaintyLimitLow"))
    End Function

    Public Function HasAG_A_ExpectedResultUncertaintyType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_ExpectedResultUncertaintyType"))
    End Function

    ''' <summary>
    ''' Any stored value, a False flag included, makes this return True. The result depends only on
    ''' whether the cell is DBNull.
    ''' </summary>
    Public Function HasAG_A_Inclusion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Inclusion"))
    End Function

    ''' <summary>
    ''' The intermediate result and its three limit columns are independent. A value of 4 with only
    ''' a type gives True, False, False, True.
    ''' </summary>
    Public Function HasAG_A_IntermediateResult(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_IntermediateResult"))
    End Function

    Public Function HasAG_A_IntermediateResultLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_IntermediateResultLimitHigh"))
    End Function

    Public Function HasAG_A_IntermediateResultLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_IntermediateResultLimitLow"))
    End Function

    Public Function HasAG_A_IntermediateResultLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_IntermediateResultLimitType"))
    End Function

    Public Function HasAG_A_LabAnalyteID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_LabAnalyteID"))
    End Function

    Public Function HasAG_A_LotNumber(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_LotNumber"))
    End Function

    ''' <summary>
    ''' The mass value and its high, low and type limits are four separate columns, each with its
    ''' own method here.
    ''' </summary>
    Public Function HasAG_A_Mass(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Mass"))
    End Function

    Public Function HasAG_A_MassLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MassLimitHigh"))
    End Function

    Public Function HasAG_A_MassLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MassLimitLow"))
    End Function

    Public Function HasAG_A_MassLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MassLimitType"))
    End Function

    Public Function HasAG_A_MeanCalibrationFactor(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MeanCalibrationFactor"))
    End Function

    ''' <summary>
    ''' This check and HasAG_A_MeanRRFLimitLow read different columns, so a mean RRF with no low
    ''' limit gives True and False respectively.
    ''' </summary>
    Public Function HasAG_A_MeanRRF(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MeanRRF"))
    End Function

    Public Function HasAG_A_MeanRRFLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MeanRRFLimitLow"))
    End Function

    Public Function HasAG_A_MeanRRFLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_MeanRRFLimitType"))
    End Function

    Public Function HasAG_A_Peak(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_Peak"))
    End Function

    Public Function HasAG_A_PeakID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PeakID"))
    End Function

    ''' <summary>
    ''' The percent-breakdown value is tested apart from its high limit and limit type; none of the
    ''' three checks reads another's column.
    ''' </summary>
    Public Function HasAG_A_PercentBreakdown(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PercentBreakdown"))
    End Function

    Public Function HasAG_A_PercentBreakdownLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PercentBreakdownLimitHigh"))
    End Function

    Public Function HasAG_A_PercentBreakdownLimitType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PercentBreakdownLimitType"))
    End Function

    Public Function HasAG_A_PercentDifference(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PercentDifference"))
    End Function

    Public Function HasAG_A_PercentDifferenceLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PercentDifferenceLimitHigh"))
    End Function

    ''' <summary>
    ''' This is the last check in the file. Like the rest, it reads one column of the row,
    ''' AG_A_PercentDifferenceLimitLow, and returns True exactly when that cell is not DBNull.
    ''' </summary>
    Public Function HasAG_A_PercentDifferenceLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return (Not eddRow.IsNull("AG_A_PercentDifferenceLimitLow"))
    End Function
#End Region

End Class
