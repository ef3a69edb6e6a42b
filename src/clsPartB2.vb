' Holds the figures of part B2 of a service-tax return and turns them into the V5
' payable-recipient structure. Each numbered row keeps six period columns (First to Sixth) plus a
' Total. Cess rows and an SB cess row sit in their own field groups, next to flags, abatement
' lists and validation message lists. V5_get_ServiceTaxReceivable is the entry point: it creates
' the V5 object and fills each element by calling one V5_get builder. The row builders here read a
' row's column values, format them as whole numbers, and emit one entry per period followed by a
' Total entry. The number of period entries depends on m_ReturnUnitPeriod.
Imports System.Runtime.InteropServices
<Serializable()>
Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Part of the INotifyPropertyChanged contract; data-bound views listen to this event to
    ''' refresh when a property reports a change.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Public Event Recalculated As RecalculatedEventHandler

#Region "Variable - NOTR"
    Private _ServiceName As String
    Dim IsBusyInCalculating As Boolean
#End Region

#Region "Event NotSelectedAsProvideOrReceiver"
    Public Event NotSelectedAsProvideOrReceiver As NotSelectedAsProvideOrReceiverEventHandler
#End Region

#Region "Variables - Automatic Calculation Controls"
    Dim m_Changed As Boolean
    Dim m_AutoCalcSTPayable As Boolean
    Dim m_AutoCalcEduCessPayable As Boolean
    Dim m_AutoCalcSHECPayable As Boolean
    Dim m_AutoCalcSBCessPayable As Boolean
    Dim m_AutoCalcKrishiKalyanPayable As Boolean
#End Region

#Region "Cess Title"
    ''' <summary>
    ''' Display titles for the cess rows 20, 21, 24 and 27; as constants they are shared by every
    ''' instance and cannot change at run time.
    ''' </summary>
    Const _B2_20_RowTitle As String = "Education Cess"
    Const _B2_21_RowTitle As String = "SHE Cess"
    Const _B2_24_RowTitle As String = "Swachh Bharat Cess"
    Const _B2_27_RowTitle As String = "Krishi Kalyan Cess"
#End Region
#Region "Variable - To find out provider or receive"
    ''' <summary>
    ''' If this is true then Assesee is reciever else provider
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_IsPReceiver As Boolean
#End Region
#Region "Variables - Service Provider: Partial Reverse Charge - B2_10_First"
    ''' <summary>
    ''' If True then it is a Large Taxpayer and False then not a Large Taxpayer
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_IsLargeTaxPayer As Boolean
    Dim m_ProviderReverseChargePercentage As Double
#End Region

#Region "Variable - Abatement Service"
    Dim m_AbatementPercentage As Double
    ''' <summary>
    ''' Declared WithEvents so methods of this class can subscribe to the list's events, such as
    ''' ListChanged when a row is added, removed or edited, through Handles clauses.
    ''' </summary>
    Friend WithEvents m_AdvaloremList As System.ComponentModel.BindingList(Of clsAdvalorem)

    Private m_AdvaloremHeaders As stcColumnHeaders
    'NOTR- Temporary Flags
    Dim IsBusyAdvaloremCalculation As Boolean
    Dim IsPendingAdvaloremCalculation As Boolean

    ''' <summary>
    ''' Holds the specific-rate rows; like m_AdvaloremList it is WithEvents, so assigning a new list
    ''' to the field moves any Handles subscriptions to the new list.
    ''' </summary>
    Friend WithEvents m_SpecificList As System.ComponentModel.BindingList(Of clsSpecific)
    'NOTR- Temporary Flags
    Dim IsBusySpecificCalculation As Boolean
    Dim IsPendingSpecificCalculation As Boolean
#End Region

#Region "Backing fields Declarations"

    ''' <summary>
    ''' Rows 1 to 21 each get one field per column: First to Sixth hold the period columns and Total
    ''' the row total. For a monthly return the V5 builders map First to Sixth onto AprOct, MayNov,
    ''' JunDec, JulJan, AugFeb and SepMar.
    ''' </summary>
    Dim m_B2_1_First As Double
    Dim m_B2_2_First As Double
    Dim m_B2_3_First As Double
    Dim m_B2_4_First As Double
    Dim m_B2_5_First As Double
    Dim m_B2_6_First As Double
    Dim m_B2_7_First As Double
    Dim m_B2_8_First As Double
    Dim m_B2_9_First As Double
    Dim m_B2_10_First As Double
    Dim m_B2_11_First As Double
    Dim m_B2_12_First As Double
    Dim m_B2_13_First As Double
    Dim m_B2_14_First As Double
    Dim m_B2_15_First As Double
    Dim m_B2_16_First As Double
    Dim m_B2_17_First As Double
    Dim m_B2_18_First As Double
    Dim m_B2_19_First As Double
    Dim m_B2_20_First As Double
    Dim m_B2_21_First As Double

    Dim m_B2_1_Second As Double
    Dim m_B2_2_Second As Double
    Dim m_B2_3_Second As Double
    Dim m_B2_4_Second As Double
    Dim m_B2_5_Second As Double
    Dim m_B2_6_Second As Double
    Dim m_B2_7_Second As Double
    Dim m_B2_8_Second As Double
    Dim m_B2_9_Second As Double
    Dim m_B2_10_Second As Double
    Dim m_B2_11_Second As Double
    Dim m_B2_12_Second As Double
    Dim m_B2_13_Second As Double
    Dim m_B2_14_Second As Double
    Dim m_B2_15_Second As Double
    Dim m_B2_16_Second As Double
    Dim m_B2_17_Second As Double
    Dim m_B2_18_Second As Double
    Dim m_B2_19_Second As Double
    Dim m_B2_20_Second As Double
    Dim m_B2_21_Second As Double

    Dim m_B2_1_Third As Double
    Dim m_B2_2_Third As Double
    Dim m_B2_3_Third As Double
    Dim m_B2_4_Third As Double
    Dim m_B2_5_Third As Double
    Dim m_B2_6_Third As Double
    Dim m_B2_7_Third As Double
    Dim m_B2_8_Third As Double
    Dim m_B2_9_Third As Double
    Dim m_B2_10_Third As Double
    Dim m_B2_11_Third As Double
    Dim m_B2_12_Third As Double
    Dim m_B2_13_Third As Double
    Dim m_B2_14_Third As Double
    Dim m_B2_15_Third As Double
    Dim m_B2_16_Third As Double
    Dim m_B2_17_Third As Double
    Dim m_B2_18_Third As Double
    Dim m_B2_19_Third As Double
    Dim m_B2_20_Third As Double
    Dim m_B2_21_Third As Double

    Dim m_B2_1_Fourth As Double
    Dim m_B2_2_Fourth As Double
    Dim m_B2_3_Fourth As Double
    Dim m_B2_4_Fourth As Double
    Dim m_B2_5_Fourth As Double
    Dim m_B2_6_Fourth As Double
    Dim m_B2_7_Fourth As Double
    Dim m_B2_8_Fourth As Double
    Dim m_B2_9_Fourth As Double
    Dim m_B2_10_Fourth As Double
    Dim m_B2_11_Fourth As Double
    Dim m_B2_12_Fourth As Double
    Dim m_B2_13_Fourth As Double
    Dim m_B2_14_Fourth As Double
    Dim m_B2_15_Fourth As Double
    Dim m_B2_16_Fourth As Double
    Dim m_B2_17_Fourth As Double
    Dim m_B2_18_Fourth As Double
    Dim m_B2_19_Fourth As Double
    Dim m_B2_20_Fourth As Double
    Dim m_B2_21_Fourth As Double

    Dim m_B2_1_Fifth As Double
    Dim m_B2_2_Fifth As Double
    Dim m_B2_3_Fifth As Double
    Dim m_B2_4_Fifth As Double
    Dim m_B2_5_Fifth As Double
    Dim m_B2_6_Fifth As Double
    Dim m_B2_7_Fifth As Double
    Dim m_B2_8_Fifth As Double
    Dim m_B2_9_Fifth As Double
    Dim m_B2_10_Fifth As Double
    Dim m_B2_11_Fifth As Double
    Dim m_B2_12_Fifth As Double
    Dim m_B2_13_Fifth As Double
    Dim m_B2_14_Fifth As Double
    Dim m_B2_15_Fifth As Double
    Dim m_B2_16_Fifth As Double
    Dim m_B2_17_Fifth As Double
    Dim m_B2_18_Fifth As Double
    Dim m_B2_19_Fifth As Double
    Dim m_B2_20_Fifth As Double
    Dim m_B2_21_Fifth As Double

    Dim m_B2_1_Sixth As Double
    Dim m_B2_2_Sixth As Double
    Dim m_B2_3_Sixth As Double
    Dim m_B2_4_Sixth As Double
    Dim m_B2_5_Sixth As Double
    Dim m_B2_6_Sixth As Double
    Dim m_B2_7_Sixth As Double
    Dim m_B2_8_Sixth As Double
    Dim m_B2_9_Sixth As Double
    Dim m_B2_10_Sixth As Double
    Dim m_B2_11_Sixth As Double
    Dim m_B2_12_Sixth As Double
    Dim m_B2_13_Sixth As Double
    Dim m_B2_14_Sixth As Double
    Dim m_B2_15_Sixth As Double
    Dim m_B2_16_Sixth As Double
    Dim m_B2_17_Sixth As Double
    Dim m_B2_18_Sixth As Double
    Dim m_B2_19_Sixth As Double
    Dim m_B2_20_Sixth As Double
    Dim m_B2_21_Sixth As Double

    ''' <summary>
    ''' Total column of each row; the builders export it as the last entry of every array straight
    ''' from this value, not as a sum of the period entries.
    ''' </summary>
    Dim m_B2_1_Total As Double
    Dim m_B2_2_Total As Double
    Dim m_B2_3_Total As Double
    Dim m_B2_4_Total As Double
    Dim m_B2_5_Total As Double
    Dim m_B2_6_Total As Double
    Dim m_B2_7_Total As Double
    Dim m_B2_8_Total As Double
    Dim m_B2_9_Total As Double
    Dim m_B2_10_Total As Double
    Dim m_B2_11_Total As Double
    Dim m_B2_12_Total As Double
    Dim m_B2_13_Total As Double
    Dim m_B2_14_Total As Double
    Dim m_B2_15_Total As Double
    Dim m_B2_16_Total As Double
    Dim m_B2_17_Total As Double
    Dim m_B2_18_Total As Double
    Dim m_B2_19_Total As Double
    Dim m_B2_20_Total As Double
    Dim m_B2_21_Total As Double

    ''' <summary>
    ''' Separate SB cess row with the same six period columns and a Total as the numbered rows.
    ''' </summary>
    Dim m_B2_SBCess_First As Double
    Dim m_B2_SBCess_Second As Double
    Dim m_B2_SBCess_Third As Double
    Dim m_B2_SBCess_Fourth As Double
    Dim m_B2_SBCess_Fifth As Double
    Dim m_B2_SBCess_Sixth As Double
    Dim m_B2_SBCess_Total As Double


    ''' <summary>
    ''' Rows 23 to 27 spell the fourth column Forth, while rows 1 to 21 use Fourth; any code that
    ''' builds or matches names across columns must use the spelling of each group.
    ''' </summary>
    Dim m_B2_23_First As Double
    Dim m_B2_23_Second As Double
    Dim m_B2_23_Third As Double
    Dim m_B2_23_Forth As Double
    Dim m_B2_23_Fifth As Double
    Dim m_B2_23_Sixth As Double
    Dim m_B2_23_Total As Double

    Dim m_B2_24_First As Double
    Dim m_B2_24_Second As Double
    Dim m_B2_24_Third As Double
    Dim m_B2_24_Forth As Double
    Dim m_B2_24_Fifth As Double
    Dim m_B2_24_Sixth As Double
    Dim m_B2_24_Total As Double

    Dim m_B2_25_First As Double
    Dim m_B2_25_Second As Double
    Dim m_B2_25_Third As Double
    Dim m_B2_25_Forth As Double
    Dim m_B2_25_Fifth As Double
    Dim m_B2_25_Sixth As Double
    Dim m_B2_25_Total As Double

    Dim m_B2_26_First As Double
    Dim m_B2_26_Second As Double
    Dim m_B2_26_Third As Double
    Dim m_B2_26_Forth As Double
    Dim m_B2_26_Fifth As Double
    Dim m_B2_26_Sixth As Double
    Dim m_B2_26_Total As Double

    Dim m_B2_27_First As Double
    Dim m_B2_27_Second As Double
    Dim m_B2_27_Third As Double
    Dim m_B2_27_Forth As Double
    Dim m_B2_27_Fifth As Double
    Dim m_B2_27_Sixth As Double
    Dim m_B2_27_Total As Double

    Dim m_ReturnPeriod As enmST_Return_Period
    Dim m_FinancialYear As String

    ''' <summary>
    ''' Validation results are kept apart as errors and warnings; being BindingLists, either can be
    ''' bound to a grid that updates as items are added or removed.
    ''' </summary>
    Dim m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)
    Dim m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)


#End Region

    ''' <summary>
    ''' Builds the V5 payable-recipient structure from this part's rows. The function name serves as
    ''' the return variable, so the outer With block fills the very object that is returned. Gross
    ''' amounts and exemptions go into two nested sub-objects; the remaining elements are assigned
    ''' directly on the outer structure, each from its own V5_get builder.
    ''' </summary>
    Public Function V5_get_ServiceTaxReceivable() As V5.SERVICETAXPAYABLERECEPIENT
        V5_get_ServiceTaxReceivable = New V5.SERVICETAXPAYABLERECEPIENT
        With V5_get_ServiceTaxReceivable
            ' Created before its With block, because a With on an unassigned member would make
            ' every assignment inside throw NullReferenceException; the exemption sub-object below
            ' is created the same way.
            .GRAMTRECDMNYRECEPIENT = New V5.GRAMTRECDMNYRECEPIENT
            ' Inside this block a leading dot refers to the new GRAMTRECDMNYRECEPIENT object, not
            ' to the outer structure; row 1 feeds SRVPROVIDEDS and row 2 feeds SRVTOBEPROVIDEDS.
            With .GRAMTRECDMNYRECEPIENT
                .SRVPROVIDEDS = V5_getServiceGrossAmount()
                .SRVTOBEPROVIDEDS = V5_getAmountPaidAdvance()
                .AMTTAXPROVISORULESIXONESERVICES = V5_getAmountRule6_1Proviso()
                .MNYEQUIVCONSRECVDOTHTHANMNYS = V5_getMoneyEquivalentNonMoneyConsideration()
                .AMTCHRDRECVDNONTAXTERITRYS = V5_getNonTaxableTerritoryAmounts()
                .AMTCHRDRECVDNONTAXOTHRTERITRYS = V5_getOtherThanImportNonTaxable()
                .AMTSTPAYBLPRCS = V5_getAmountPayableUnderPartialRevCharge()
                .GRTAXABLEVALUES = V5_getGrossTaxableAmount()
            End With
            .VALSTEXEMPTRECEPIENT = New V5.VALSTEXEMPTRECEPIENT
            With .VALSTEXEMPTRECEPIENT
                .AMTRECDEXPSRVS = V5_getExcemptService()
                .AMTPAIDPUREAGENTS = V5_getPureAgentAmount()
                .ABTMTAMTCLAIMEDS = V5_getAbatementAmount()
                .SPECIFICCLAMDDETAILS = V5_getSpecification()
                .SPECIFICCLAMDAMOUNTS = V5_getSpecificClaimedAmount()
                .TOTALAMOUNTCLAMDDEDUCTNS = V5_getTotalDeductionAmount()
            End With
            ' These elements hang directly off the outer structure: net taxable value, the ad
            ' valorem and specific rate-wise breakups, then the tax and cess payables.
            .NETTAXABLEVALUES = V5_getNetTaxableAmount()
            .STADVLRMRATEWISEBREAKUPS = V5_getStartwiseBreakUp()
            .STSPECRATEWISEBREAKUPS = V5_getSpecificBreakUp()
            .TAXPAYABLES = V5_getTaxPayables()
            .LESSRDCESSPAYABLES = V5_getRnDCessPayables()
            .NETTAXPAYABLES = V5_getNetSTaxPayables()
            .EDCESSPAYABLES = V5_getEduCessPayables()
            .HIGHEREDCESSPAYABLES = V5_getSHECessPayables()
            .SBCSERCESSPAYABLES = V5_getServiceSBCessPayables()
            .SBCSPECCESSPAYABLES = V5_getSpcSBCessPayables()
            .SBCTOTLCESSPAYABLES = V5_getTotalSBCessPayables()
        End With
    End Function


    ''' <summary>
    ''' Exports row 1 as an array of period entries. Entries are collected in a list and returned as
    ''' an array in column order with the Total last: seven entries for a monthly return, three
    ''' otherwise.
    ''' </summary>
    Public Function V5_getServiceGrossAmount() As V5.T_GENERAL_DATA_PAYABLE()
        Dim ReturnArray As Generic.List(Of V5.T_GENERAL_DATA_PAYABLE) = New Generic.List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try
            Dim oGEN_DATA As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly returns carry all six period columns; any other value of m_ReturnUnitPeriod
            ' takes the Else branch, which exports only two period entries.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' A fresh object is created for every entry; reusing one instance would leave
                ' every list slot pointing at the same object, all showing the last values
                ' written.
                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    ' An entry carries either a Duration or a Description, and the paired
                    ' Specified flags mark which one is set; period entries set DurationSpecified
                    ' and clear DescriptionSpecified.
                    .DescriptionSpecified = False
                    ' F0 formats the Double with no decimal places, rounding the fraction, so
                    ' Value is a whole-number string: 1234.6 becomes "1235" and 0 becomes "0".
                    .Value = B2_1_First.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)


                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Second.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Third.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fourth.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fifth.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Sixth.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                ' The Total entry reverses the flags: it has no Duration, sets Description to
                ' Total, and takes its value from the Total column.
                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)
            Else
                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_First.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                ' Second goes under JulJan here but under MayNov in the monthly branch, so the
                ' column-to-period mapping depends on the branch taken.
                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Second.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)
            End If
            Return ReturnArray.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceGrossAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                System.Windows.Forms.MessageBox.Show("V5.getServiceGrossAmount " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the exception, so the caller can receive fewer than
            ' the usual seven or three entries. The list is created before the Try, so the result
            ' is always an array, never Nothing.
            Return ReturnArray.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Exports row 2 in the same layout as V5_getServiceGrossAmount: seven entries for monthly
    ''' returns and three otherwise, with the Total last; its result becomes SRVTOBEPROVIDEDS.
    ''' </summary>
    Public Function V5_getAmountPaidAdvance() As V5.T_GENERAL_DATA_PAYABLE()
        Dim ReturnArray As Generic.List(Of V5.T_GENERAL_DATA_PAYABLE) = New Generic.List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try
            Dim oGEN_DATA As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' Uses the same branch test as row 1, so for a given return both arrays carry the same
            ' period entries in the same order.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Value comes from B2_2_First formatted with F0; for example, 500.4 gives
                    ' "500".
                    .Value = B2_2_First.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)


                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Third.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fourth.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fifth.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Sixth.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_2_Total.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)
            Else
                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_First.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)

                oGEN_DATA = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE
                With oGEN_DATA
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_2_Total.ToString("F0")
                End With
                ReturnArray.Add(oGEN_DATA)
            End If
            Return ReturnArray.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountPaidAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                System.Windows.Forms.MessageBox.Show("V5.getAmountPaidAdvance " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return ReturnArray.ToArray
        End Try
    End Function

End Class
