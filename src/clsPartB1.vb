' Holds the B1 section of a return as flat Double fields, one per row (B1_1 to B1_21, an SB Cess
' row, and rows 23 to 27) and per period column (First to Sixth, then Total), along with
' auto-calculate flags, return-period settings, advalorem and specific-rate lists, and validation
' message lists. V5_get_ServiceTaxPayable turns this state into one EvsaTia.V5.SERVICETAXPAYABLE
' object, filling each member or nested member from its own V5_get helper.
' V5_getServiceGrossAmount and V5_getAmountReceivedAdvance each read one row through its B1_n_*
' properties and return an array of period entries. The array holds seven entries when
' m_ReturnUnitPeriod is Monthly and three otherwise. The class also declares PropertyChanged,
' Recalculated and NotSelectedAsProvideOrReceiver events.
<Serializable()>
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Class Variables"
    Public Event Recalculated As RecalculatedEventHandler
    Public Event NotSelectedAsProvideOrReceiver As NotSelectedAsProvideOrReceiverEventHandler
    Private _ServiceName As String

    Private IsBusyInCalculating As Boolean
    Private m_Changed As Boolean

    Private m_AutoCalcReverseCharge As Boolean
    Private m_AutoCalcAbatement As Boolean
    Private m_AutoCalcSTPayable As Boolean
    Private m_AutoCalcEduCessPayable As Boolean
    Private m_AutoCalcSHECPayable As Boolean
    Private m_AutoCalcSBCessPayable As Boolean
    Private m_AutoCalcKrishiKalyanPayable As Boolean

    Private m_UseAdvaloremPercentInReverseChargeCalculation As Boolean

    ''' <summary>
    ''' Constant row captions; the number in each constant's name matches a B1_n field group below
    ''' (20, 21, 24 and 27), so renumbering a row means renaming its caption constant as well.
    ''' </summary>
    Private Const _B1_20_RowTitle As String = "Education Cess"
    Private Const _B1_21_RowTitle As String = "SHE Cess"
    Private Const _B1_24_RowTitle As String = "Swachh Bharat Cess"
    Private Const _B1_27_RowTitle As String = "Krishi Kalyan Cess"

    Private m_IsProvider As Boolean
    Private m_IsLargeTaxPayer As Boolean
    Private m_IsProviderPartialReverseCharge As Boolean
    Private m_ProviderReverseChargePercentage As Double
    Private m_AbatementPercentage As Double

    ''' <summary>
    ''' Declared WithEvents, so this list's events such as ListChanged can be handled with Handles
    ''' clauses in this class; like m_SpecificList below, it is a BindingList, so bound controls see
    ''' added, removed or edited rows.
    ''' </summary>
    Friend WithEvents m_AdvaloremList As System.ComponentModel.BindingList(Of clsAdvalorem)
    Private m_AdvaloremHeaders As stcColumnHeaders

    Private IsBusyAdvaloremCalculation As Boolean
    Private IsPendingAdvaloremCalculation As Boolean
    Private m_AdvaloremCalculator As clsAdvaloremValueHolder

    Friend WithEvents m_SpecificList As System.ComponentModel.BindingList(Of clsSpecific)

    Private IsBusySpecificCalculation As Boolean
    Private IsPendingSpecificCalculation As Boolean
    Private m_SpecificRateValueHolder As clsSpecificRateValueHolder

    Private m_B12_Specification As String = ""


    ''' <summary>
    ''' '(Provided Or to be) provided under the existing Order
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_1_First As Double

    ''' <summary>
    ''' Amount received in advance, adjusted/ to be adjusted 
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_2_First As Double

    ''' <summary>
    ''' Levy of tax under Rule 6(1) proviso of Service Tax Rules,1994
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_3_First As Double

    ''' <summary>
    ''' Level of tax under section 66A IF the Service Recipient
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_4_First As Double

    ''' <summary>
    ''' Every row n from 1 to 21 has seven fields: m_B1_n_First through m_B1_n_Sixth for the period
    ''' columns and m_B1_n_Total, so adding a row means adding a field in each of the column groups
    ''' below.
    ''' </summary>
    Private m_B1_5_First As Double
    Private m_B1_6_First As Double
    Private m_B1_7_First As Double
    Private m_B1_8_First As Double
    Private m_B1_9_First As Double

    ''' <summary>
    ''' Specific Rate of Abatement
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_10_First As Double
    Private m_B1_11_First As Double

    ''' <summary>
    ''' Rules Xsxxxxxxxx (a)
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_12_First As Double

    ''' <summary>
    ''' Rules xxxxxxxxx (b)
    ''' </summary>
    ''' <remarks></remarks>
    Private m_B1_13_First As Double
    Private m_B1_14_First As Double
    Private m_B1_15_First As Double
    Private m_B1_16_First As Double
    Private m_B1_17_First As Double
    Private m_B1_18_First As Double
    Private m_B1_19_First As Double
    Private m_B1_20_First As Double
    Private m_B1_21_First As Double

#Region "TotalTaxPayable"
    '-----------------------------------------------------------------------------------------------
    Private m_B1_1_Second As Double
    ''' <summary>
    ''' The Second column's label depends on m_ReturnUnitPeriod: the V5 helpers emit it as MayNov
    ''' for a Monthly return but as JulJan otherwise, where it becomes the second of only two
    ''' periods.
    ''' </summary>
    Private m_B1_2_Second As Double
    Private m_B1_3_Second As Double
    Private m_B1_4_Second As Double
    Private m_B1_5_Second As Double
    Private m_B1_6_Second As Double
    Private m_B1_7_Second As Double
    Private m_B1_8_Second As Double
    Private m_B1_9_Second As Double
    Private m_B1_10_Second As Double
    Private m_B1_11_Second As Double
    Private m_B1_12_Second As Double
    Private m_B1_13_Second As Double
    Private m_B1_14_Second As Double
    Private m_B1_15_Second As Double
    Private m_B1_16_Second As Double
    Private m_B1_17_Second As Double
    Private m_B1_18_Second As Double
    Private m_B1_19_Second As Double
    Private m_B1_20_Second As Double
    Private m_B1_21_Second As Double

    ''' <summary>
    ''' The Third column is emitted as JunDec, and only for Monthly returns; the two-period layout
    ''' does not read it.
    ''' </summary>
    Private m_B1_1_Third As Double
    Private m_B1_2_Third As Double
    Private m_B1_3_Third As Double
    Private m_B1_4_Third As Double
    Private m_B1_5_Third As Double
    Private m_B1_6_Third As Double
    Private m_B1_7_Third As Double
    Private m_B1_8_Third As Double
    Private m_B1_9_Third As Double
    Private m_B1_10_Third As Double
    Private m_B1_11_Third As Double
    Private m_B1_12_Third As Double
    Private m_B1_13_Third As Double
    Private m_B1_14_Third As Double
    Private m_B1_15_Third As Double
    Private m_B1_16_Third As Double
    Private m_B1_17_Third As Double
    Private m_B1_18_Third As Double
    Private m_B1_19_Third As Double
    Private m_B1_20_Third As Double
    Private m_B1_21_Third As Double

    ''' <summary>
    ''' The Fourth, Fifth and Sixth columns map to JulJan, AugFeb and SepMar in the Monthly export
    ''' and are not emitted in the two-period layout.
    ''' </summary>
    Private m_B1_1_Fourth As Double
    Private m_B1_2_Fourth As Double
    Private m_B1_3_Fourth As Double
    Private m_B1_4_Fourth As Double
    Private m_B1_5_Fourth As Double
    Private m_B1_6_Fourth As Double
    Private m_B1_7_Fourth As Double
    Private m_B1_8_Fourth As Double
    Private m_B1_9_Fourth As Double
    Private m_B1_10_Fourth As Double
    Private m_B1_11_Fourth As Double
    Private m_B1_12_Fourth As Double
    Private m_B1_13_Fourth As Double
    Private m_B1_14_Fourth As Double
    Private m_B1_15_Fourth As Double
    Private m_B1_16_Fourth As Double
    Private m_B1_17_Fourth As Double
    Private m_B1_18_Fourth As Double
    Private m_B1_19_Fourth As Double
    Private m_B1_20_Fourth As Double
    Private m_B1_21_Fourth As Double

    Private m_B1_1_Fifth As Double
    Private m_B1_2_Fifth As Double
    Private m_B1_3_Fifth As Double
    Private m_B1_4_Fifth As Double
    Private m_B1_5_Fifth As Double
    Private m_B1_6_Fifth As Double
    Private m_B1_7_Fifth As Double
    Private m_B1_8_Fifth As Double
    Private m_B1_9_Fifth As Double
    Private m_B1_10_Fifth As Double
    Private m_B1_11_Fifth As Double
    Private m_B1_12_Fifth As Double
    Private m_B1_13_Fifth As Double
    Private m_B1_14_Fifth As Double
    Private m_B1_15_Fifth As Double
    Private m_B1_16_Fifth As Double
    Private m_B1_17_Fifth As Double
    Private m_B1_18_Fifth As Double
    Private m_B1_19_Fifth As Double
    Private m_B1_20_Fifth As Double
    Private m_B1_21_Fifth As Double

    Private m_B1_1_Sixth As Double
    Private m_B1_2_Sixth As Double
    Private m_B1_3_Sixth As Double
    Private m_B1_4_Sixth As Double
    Private m_B1_5_Sixth As Double
    Private m_B1_6_Sixth As Double
    Private m_B1_7_Sixth As Double
    Private m_B1_8_Sixth As Double
    Private m_B1_9_Sixth As Double
    Private m_B1_10_Sixth As Double
    Private m_B1_11_Sixth As Double
    Private m_B1_12_Sixth As Double
    Private m_B1_13_Sixth As Double
    Private m_B1_14_Sixth As Double
    Private m_B1_15_Sixth As Double
    Private m_B1_16_Sixth As Double
    Private m_B1_17_Sixth As Double
    Private m_B1_18_Sixth As Double
    Private m_B1_19_Sixth As Double
    Private m_B1_20_Sixth As Double
    Private m_B1_21_Sixth As Double

    ''' <summary>
    ''' The Total column is emitted as its own entry, with Description set to Total and no Duration,
    ''' in both the Monthly and the two-period layout.
    ''' </summary>
    Private m_B1_1_Total As Double
    Private m_B1_2_Total As Double
    Private m_B1_3_Total As Double
    Private m_B1_4_Total As Double
    Private m_B1_5_Total As Double
    Private m_B1_6_Total As Double
    Private m_B1_7_Total As Double
    Private m_B1_8_Total As Double
    Private m_B1_9_Total As Double
    Private m_B1_10_Total As Double
    Private m_B1_11_Total As Double
    Private m_B1_12_Total As Double
    Private m_B1_13_Total As Double
    Private m_B1_14_Total As Double
    Private m_B1_15_Total As Double
    Private m_B1_16_Total As Double
    Private m_B1_17_Total As Double
    Private m_B1_18_Total As Double
    Private m_B1_19_Total As Double
    Private m_B1_20_Total As Double
    Private m_B1_21_Total As Double
    '-----------------------------------------------------------------------------------------------
#End Region

#Region "TotalSBCessPayable"
    '-----------------------------------------------------------------------------------------------
    Private m_B1_SBCess_First As Double
    ''' <summary>
    ''' The SB Cess row follows the same six-periods-plus-Total layout as the numbered rows, but it
    ''' is named by cess rather than by row number.
    ''' </summary>
    Private m_B1_SBCess_Second As Double
    Private m_B1_SBCess_Third As Double
    Private m_B1_SBCess_Fourth As Double
    Private m_B1_SBCess_Fifth As Double
    Private m_B1_SBCess_Sixth As Double
    Private m_B1_SBCess_Total As Double
    '-----------------------------------------------------------------------------------------------
#End Region

    ''' <summary>
    ''' Rows 23 to 27 spell the fourth column as Forth, not Fourth, so a search or rename on Fourth
    ''' will miss these fields.
    ''' </summary>
    Private m_B1_23_First As Double
    Private m_B1_23_Second As Double
    Private m_B1_23_Third As Double
    Private m_B1_23_Forth As Double
    Private m_B1_23_Fifth As Double
    Private m_B1_23_Sixth As Double
    Private m_B1_23_Total As Double

    Private m_B1_24_First As Double
    Private m_B1_24_Second As Double
    Private m_B1_24_Third As Double
    Private m_B1_24_Forth As Double
    Private m_B1_24_Fifth As Double
    Private m_B1_24_Sixth As Double
    Private m_B1_24_Total As Double

    Private m_B1_25_First As Double
    Private m_B1_25_Second As Double
    Private m_B1_25_Third As Double
    Private m_B1_25_Forth As Double
    Private m_B1_25_Fifth As Double
    Private m_B1_25_Sixth As Double
    Private m_B1_25_Total As Double

    Private m_B1_26_First As Double
    Private m_B1_26_Second As Double
    Private m_B1_26_Third As Double
    Private m_B1_26_Forth As Double
    Private m_B1_26_Fifth As Double
    Private m_B1_26_Sixth As Double
    Private m_B1_26_Total As Double

    Private m_B1_27_First As Double
    Private m_B1_27_Second As Double
    Private m_B1_27_Third As Double
    Private m_B1_27_Forth As Double
    Private m_B1_27_Fifth As Double
    Private m_B1_27_Sixth As Double
    Private m_B1_27_Total As Double

    Private m_ReturnPeriod As enmST_Return_Period
    ''' <summary>
    ''' Selects the export layout in the V5 helpers: Monthly gives six dated entries plus Total, and
    ''' any other value gives two dated entries plus Total.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod
    Private m_FinancialYear As String

    ''' <summary>
    ''' Errors and warnings are kept in separate BindingLists of clsValidateInfo, so a bound grid
    ''' updates as entries are added or cleared.
    ''' </summary>
    Private m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)
    Private m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)

    ''' <summary>
    ''' Implements INotifyPropertyChanged, so data-bound controls listening here refresh when a
    ''' property change is raised.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#End Region


#Region "V5 specific"

#Region "getServiceTaxPayable"

#Region "ServiceTaxPayable"
    ''' <summary>
    ''' Builds the whole service-tax-payable block in one expression; nothing is cached, so every
    ''' call re-reads the current field values through the helpers.
    ''' </summary>
    Public Function V5_get_ServiceTaxPayable() As EvsaTia.V5.SERVICETAXPAYABLE

        ' Object-initializer members are evaluated in the order written, so the helpers run top to
        ' bottom. A helper that catches its own exception, as V5_getServiceGrossAmount and
        ' V5_getAmountReceivedAdvance do, shows a message and returns what it had built, and
        ' assembly continues with the next member.
        Return New EvsaTia.V5.SERVICETAXPAYABLE With _
       {
           .GRAMTRECDMNY = New EvsaTia.V5.GRAMTRECDMNY With _
           {
             .SRVPROVIDEDS = V5_getServiceGrossAmount(),
             .SRVTOBEPROVIDEDS = V5_getAmountReceivedAdvance(),
             .AMTTAXPROVISORULESIXONESERVICES = V5_getAmountRule6_1Proviso(),
             .AMTTAXPROVIDEDSERVICES = V5_getAmountTaxProvidedServices(),
             .MNYEQUIVCONSRECVDOTHTHANMNYS = V5_getMoneyEquivalentNonMoneyConsideration(),
             .AMTSTPAYBLPRCS = V5_getAmountPayableUnderPartialRevCharge(),
             .GRTAXABLEVALUES = V5_getGrossTaxableAmount()
           },
           .VALSTEXEMPT = New EvsaTia.V5.VALSTEXEMPT With _
           {
             .AMTRECDEXPSRVS = V5_getExportService(),
             .AMTRECDEXEMPTSRVS = V5_getExcemptService(),
             .AMTRECDPUREAGENTS = V5_getPureAgentAmount(),
             .ABTMTAMTCLAIMEDS = V5_getAbatementAmount(),
             .SPECIFICCLAMDDETAILS = V5_getSpecification(),
             .SPECIFICCLAMDAMOUNTS = V5_getSpecificClaimedAmount(),
             .TOTALAMOUNTCLAMDDEDUCTNS = V5_getTotalDeductionAmount()
           },
           .NETTAXABLEVALUES = V5_getNetTaxableAmount(),
           .STADVLRMRATEWISEBREAKUPS = V5_getStartwiseBreakUp(),
           .STSPECRATEWISEBREAKUPS = V5_getSpecificBreakUp(),
           .TAXPAYABLES = V5_getTaxPayables(),
           .LESSRDCESSPAYABLES = V5_getRnDCessPayables(),
           .NETTAXPAYABLES = V5_getNetSTaxPayables(),
           .EDCESSPAYABLES = V5_getEduCessPayables(),
           .HIGHEREDCESSPAYABLES = V5_getSHECessPayables(),
           .SBCSERCESSPAYABLES = V5_getServiceSBCessPayables(),
           .SBCSPECCESSPAYABLES = V5_getSpcSBCessPayables(),
           .SBCTOTLCESSPAYABLES = V5_getTotalSBCessPayables()
       }
    End Function
#End Region

#Region "getServiceGrossAmount"
    ''' <summary>
    ''' Produces the gross-amount entries for row 1, one per period plus a Total. Values come from
    ''' the B1_1_* properties and are formatted with "F0", so 1234.6 becomes "1235" and 1234.4
    ''' becomes "1234". The output carries no decimals.
    ''' </summary>
    Public Function V5_getServiceGrossAmount() As EvsaTia.V5.T_GENERAL_DATA_PAYABLE()
        ' The list is created outside the Try so that the Catch can still return the entries added
        ' before a failure.
        Dim arr As New System.Collections.Generic.List(Of EvsaTia.V5.T_GENERAL_DATA_PAYABLE)
        Try
            ' One variable is reused for each entry; each New creates a separate object, and
            ' arr.Add keeps it, so reassigning xml does not overwrite earlier entries.
            Dim xml As EvsaTia.V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly returns need six period entries; every other unit period falls to the Else
            ' branch and gets two.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' Each dated entry sets Duration with DurationSpecified True and
                ' DescriptionSpecified False, so it carries only the period label and never the
                ' Total description.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_1_First.ToString("F0")
                  }
                arr.Add(xml)

                ' The second entry pairs MayNov with B1_1_Second; in the Else branch the same
                ' property is labelled JulJan instead.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_1_Second.ToString("F0")
                  }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_1_Third.ToString("F0")
                }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_1_Fourth.ToString("F0")
                }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_1_Fifth.ToString("F0")
                }
                arr.Add(xml)

                ' The sixth entry, SepMar, is the last dated period, so the Monthly array holds
                ' six dated entries before the Total.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                     .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                     .DurationSpecified = True,
                     .DescriptionSpecified = False,
                     .Value = B1_1_Sixth.ToString("F0")
               }

                arr.Add(xml)


                ' The Total entry reverses the flags: DurationSpecified is False and Description
                ' is Total. Its value is B1_1_Total as stored, not a sum of the entries above, so
                ' it only agrees with them if the total was kept up to date.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_1_Total.ToString("F0")
                }

                arr.Add(xml)

            Else
                ' The two-period layout labels First as AprOct, the same label the Monthly branch
                ' uses, so only the later entries differ between the layouts.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                           .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                           .DurationSpecified = True,
                           .DescriptionSpecified = False,
                           .Value = B1_1_First.ToString("F0")
                       }
                arr.Add(xml)

                ' In this layout B1_1_Second is labelled JulJan; the Third to Sixth columns are
                ' not read at all.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_1_Second.ToString("F0")
                }
                arr.Add(xml)

                ' The Total entry again comes from B1_1_Total, giving a three-entry array: AprOct,
                ' JulJan, Total.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_1_Total.ToString("F0")
                }

                arr.Add(xml)
            End If

            ' Returns seven entries for Monthly and three otherwise when nothing throws.
            Return arr.ToArray

        Catch ex As Exception
            ' When a debugger is attached, the message includes the method name, message and stack
            ' trace in an OKCancel box. Otherwise a shorter Information box with the method name
            ' and message is shown. Neither path rethrows.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceGrossAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getServiceGrossAmount " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever was added before the exception, which may be an empty or shorter
            ' array, so callers get no exception and the caller-visible entry count can be below
            ' seven or three.
            Return arr.ToArray
        End Try
    End Function
#End Region
#Region "getAmountReceivedAdvance"
    ''' <summary>
    ''' Mirrors V5_getServiceGrossAmount for row 2, the amount received in advance, using the B1_2_*
    ''' properties with the same period labels, "F0" formatting, flag pattern and partial-return
    ''' behaviour. A change to one layout usually has to be made in both methods.
    ''' </summary>
    Public Function V5_getAmountReceivedAdvance() As EvsaTia.V5.T_GENERAL_DATA_PAYABLE()
        Dim arr As New System.Collections.Generic.List(Of EvsaTia.V5.T_GENERAL_DATA_PAYABLE)
        Try
            Dim xml As EvsaTia.V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' As for row 1, Monthly gives AprOct through SepMar plus Total; any other unit period
            ' gives AprOct, JulJan and Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_2_First.ToString("F0")
                  }
                arr.Add(xml)

                ' B1_2_Second is labelled MayNov here but JulJan in the Else branch below, so the
                ' meaning of the Second column depends on m_ReturnUnitPeriod.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_2_Second.ToString("F0")
                  }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_2_Third.ToString("F0")
                }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_2_Fourth.ToString("F0")
                }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_2_Fifth.ToString("F0")
                }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                     .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                     .DurationSpecified = True,
                     .DescriptionSpecified = False,
                     .Value = B1_2_Sixth.ToString("F0")
               }

                arr.Add(xml)


                ' The Total entry is taken from B1_2_Total, not summed from the six entries above.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_2_Total.ToString("F0")
                }

                arr.Add(xml)

            Else
                ' The two-period layout emits only B1_2_First and B1_2_Second; values in the Third
                ' to Sixth fields for row 2 are not exported for non-Monthly returns.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                           .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                           .DurationSpecified = True,
                           .DescriptionSpecified = False,
                           .Value = B1_2_First.ToString("F0")
                       }
                arr.Add(xml)

                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                      .Duration = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                      .Value = B1_2_Second.ToString("F0")
                }
                arr.Add(xml)

                ' The description-only Total closes the three-entry array, matching the row 1
                ' layout so both arrays line up period by period.
                xml = New EvsaTia.V5.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = EvsaTia.V5.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_2_Total.ToString("F0")
                }

                arr.Add(xml)
            End If

            Return arr.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountReceivedAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getAmountReceivedAdvance " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the row 1 helper, any entries built before the exception are returned after
            ' the message box, and the caller continues with a possibly short array.
            Return arr.ToArray
        End Try
    End Function
#End Region

#End Region

#End Region

End Class
