<Serializable()>
Partial Public Class clsPartI33
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This class holds the secondary higher education cess credit figures for one return, in six
    ''' slots named First to Sixth. Because it is marked Serializable, every field is part of the
    ''' saved state, so renaming a field or changing its type affects reading data saved earlier.
    ''' For monthly returns all six slots are exported. For other returns the builders below export
    ''' only First and Second.
    ''' </summary>
    Private m_SchemaVersion As enmSchemaVersions

    Private m_PaidSectionCenvatCreditSHECessTotal As clsReturnRow
    Private m_PaidSectionCenvatCreditKKCessTotal As clsReturnRow

    Private m_UtilizedCenvatCreditSHECessRow As clsReturnRow

    Private m_OtherCreditTakenDetails As String = ""
    Private m_OtherCreditUtilizedDetails As String = ""


#Region "For I-3-1 Service tax "
    'Repository for Opening Balance
    Private m_I3_1_First As Double

    'Repository for Cenvat Credit Taken ON Input services
    Private m_I3_2_1_First As Double

    'Repository for Cenvat Credit Taken ON Capital Goods
    Private m_I3_2_2_First As Double

    'Repository for Cenvat Credit Taken ON Direct input services recds
    Private m_I3_2_3_First As Double



    'Repository for Cenvat Credit Taken ON Input service distributor recds
    Private m_I3_2_4_First As Double


    'Repository for Cenvat Credit Taken ON LTU inter unit transfer
    Private m_I3_2_5_First As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_6_First As Double

    Private m_I3_2_7_First As Double


    'Repository for Utilized for payment of service tax
    Private m_I3_3_1_First As Double


    'Repository for Utilized for payment of Cenvat Credit Rules
    Private m_I3_3_2_First As Double


    'Repository for Utilized for any other purposes
    Private m_I3_3_3_First As Double


    'Repository for Utilized in Precedent month as per rule 3 of CCR 2004
    Private m_I3_3_4_First As Double


    'Repository for Utilized in Preceding quarter as per rule 3 of CCR 2004
    Private m_I3_3_5_First As Double


    'Repository for Closing Balance
    Private m_I3_4_First As Double
#End Region


#Region "For I-3-1 Second Service tax "
    'Repository for Opening Balance
    Private m_I3_1_Second As Double

    'Repository for Cenvat Credit Taken ON Input Services
    Private m_I3_2_1_Second As Double

    'Repository for Cenvat Credit Taken ON Capital Goods
    Private m_I3_2_2_Second As Double


    'Repository for Cenvat Credit Taken ON Direct input services 
    Private m_I3_2_3_Second As Double

    'Repository for Cenvat Credit Taken ON Input service distributor 
    Private m_I3_2_4_Second As Double

    'Repository for Cenvat Credit Taken ON LTU inter unit transfer
    Private m_I3_2_5_Second As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_6_Second As Double

    Private m_I3_2_7_Second As Double


    'Repository for Utilized for payment of service tax
    Private m_I3_3_1_Second As Double


    'Repository for Utilized for payment of Cenvat Credit Rules
    Private m_I3_3_2_Second As Double


    'Repository for Utilized for any other purposes
    Private m_I3_3_3_Second As Double


    'Repository for Utilized in Precedent month as per rule 3 of CCR 2004
    Private m_I3_3_4_Second As Double


    'Repository for Utilized in Preceding quarter as per rule 3 of CCR 2004
    Private m_I3_3_5_Second As Double


    'Repository for Closing Balance
    Private m_I3_4_Second As Double
#End Region

#Region "For I-3-1 Third Service tax "
    'Repository for Opening Balance
    Private m_I3_1_Third As Double

    'Repository for Cenvat Credit Taken ON Input services
    Private m_I3_2_1_Third As Double

    'Repository for Cenvat Credit Taken ON Capital Goods
    Private m_I3_2_2_Third As Double


    'Repository for Cenvat Credit Taken ON Direct input services recds
    Private m_I3_2_3_Third As Double


    'Repository for Cenvat Credit Taken ON Input service distributor recds
    Private m_I3_2_4_Third As Double



    'Repository for Cenvat Credit Taken ON LTU inter unit transfer
    Private m_I3_2_5_Third As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_6_Third As Double

    Private m_I3_2_7_Third As Double

    'Repository for Utilized for payment of service tax
    Private m_I3_3_1_Third As Double


    'Repository for Utilized for payment of Cenvat Credit Rules
    Private m_I3_3_2_Third As Double


    'Repository for Utilized for any other purposes
    Private m_I3_3_3_Third As Double


    'Repository for Utilized in Precedent month as per rule 3 of CCR 2004
    Private m_I3_3_4_Third As Double


    'Repository for Utilized in Preceding quarter as per rule 3 of CCR 2004
    Private m_I3_3_5_Third As Double




    'Repository for Closing Balance
    Private m_I3_4_Third As Double
#End Region

#Region "For I-3-1 Fourth Service tax "
    'Repository for Opening Balance
    Private m_I3_1_Fourth As Double

    'Repository for Cenvat Credit Taken ON Input services
    Private m_I3_2_1_Fourth As Double

    'Repository for Cenvat Credit Taken ON Capital Goods
    Private m_I3_2_2_Fourth As Double


    'Repository for Cenvat Credit Taken ON Direct input services recds
    Private m_I3_2_3_Fourth As Double


    'Repository for Cenvat Credit Taken ON Input service distributor recds
    Private m_I3_2_4_Fourth As Double



    'Repository for Cenvat Credit Taken ON LTU inter unit transfer
    Private m_I3_2_5_Fourth As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_6_Fourth As Double

    Private m_I3_2_7_Fourth As Double


    'Repository for Utilized for payment of service tax
    Private m_I3_3_1_Fourth As Double


    'Repository for Utilized for payment of Cenvat Credit Rules
    Private m_I3_3_2_Fourth As Double

    'Repository for Utilized for any other purposes
    Private m_I3_3_3_Fourth As Double


    'Repository for Utilized in Precedent month as per rule 3 of CCR 2004
    Private m_I3_3_4_Fourth As Double


    'Repository for Utilized in Preceding quarter as per rule 3 of CCR 2004
    Private m_I3_3_5_Fourth As Double


    'Repository for Closing Balance
    Private m_I3_4_Fourth As Double
#End Region

#Region "For I-3-1 Fifth Service tax "
    'Repository for Opening Balance
    Private m_I3_1_Fifth As Double

    'Repository for Cenvat Credit Taken ON Input services
    Private m_I3_2_1_Fifth As Double

    'Repository for Cenvat Credit Taken ON Capital Goods
    Private m_I3_2_2_Fifth As Double


    'Repository for Cenvat Credit Taken ON Direct input services recds
    Private m_I3_2_3_Fifth As Double


    'Repository for Cenvat Credit Taken ON Input service distributor recds
    Private m_I3_2_4_Fifth As Double

    'Repository for Cenvat Credit Taken ON LTU inter unit transfer
    Private m_I3_2_5_Fifth As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_6_Fifth As Double


    Private m_I3_2_7_Fifth As Double


    'Repository for Utilized for payment of service tax
    Private m_I3_3_1_Fifth As Double


    'Repository for Utilized for payment of Cenvat Credit Rules
    Private m_I3_3_2_Fifth As Double


    'Repository for Utilized for any other purposes
    Private m_I3_3_3_Fifth As Double


    'Repository for Utilized in Precedent month as per rule 3 of CCR 2004
    Private m_I3_3_4_Fifth As Double


    'Repository for Utilized in Preceding quarter as per rule 3 of CCR 2004
    Private m_I3_3_5_Fifth As Double


    'Repository for Closing Balance
    Private m_I3_4_Fifth As Double
#End Region

#Region "For I-3-1 Sixth Service tax "
    'Repository for Opening Balance
    Private m_I3_1_Sixth As Double

    'Repository for Cenvat Credit Taken ON Input services
    Private m_I3_2_1_Sixth As Double

    'Repository for Cenvat Credit Taken ON Capital Goods
    Private m_I3_2_2_Sixth As Double


    'Repository for Cenvat Credit Taken ON Direct input services recds
    Private m_I3_2_3_Sixth As Double


    'Repository for Cenvat Credit Taken ON Input service distributor recds
    Private m_I3_2_4_Sixth As Double


    'Repository for Cenvat Credit Taken ON LTU inter unit transfer
    Private m_I3_2_5_Sixth As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_6_Sixth As Double


    'Repository for Cenvat Credit Taken ON Others
    Private m_I3_2_7_Sixth As Double


    'Repository for Utilized for payment of service tax
    Private m_I3_3_1_Sixth As Double


    'Repository for Utilized for payment of Cenvat Credit Rules
    Private m_I3_3_2_Sixth As Double


    'Repository for Utilized for any other purposes
    Private m_I3_3_3_Sixth As Double


    'Repository for Utilized in Precedent month as per rule 3 of CCR 2004
    Private m_I3_3_4_Sixth As Double


    'Repository for Utilized in Preceding quarter as per rule 3 of CCR 2004
    Private m_I3_3_5_Sixth As Double


    'Repository for Closing Balance
    Private m_I3_4_Sixth As Double
#End Region

    Private IsBusyInCalculating As Boolean

#Region "For I-3-4"
    'To be unchanged
    Private m_I3_4_1_First As Double

    ' Specify any others or additional details
    Private m_I3_4_2_3_Details As String


    ' specify
    Private m_I3_4_3_2_Details As String


#End Region


#Region "For I-3-4-1"
    'To be unchanged
    Private m_I3_4_1_Second As Double

    'To be unchanged
    Private m_I3_4_1_Third As Double

    'To be unchanged
    Private m_I3_4_1_Fourth As Double


    'To be unchanged
    Private m_I3_4_1_Fifth As Double

    'To be unchanged
    Private m_I3_4_1_Sixth As Double

#End Region

#Region "For I-3-4-2-1"

    'Repository for Cenvat Credit Taken ON Input ServicesAND Renvat Credit utilized with respect to First Month of the Half year.
    Private m_I3_4_2_1_First As Double


    'Repository for Cenvat Credit Taken ON Input ServicesAND Renvat Credit utilized with respect to Second Month of the Half year.
    Private m_I3_4_2_1_Second As Double


    'Repository for Cenvat Credit Taken ON Input ServicesAND Renvat Credit utilized with respect to Third Month of the Half year.
    Private m_I3_4_2_1_Third As Double


    'Repository for Cenvat Credit Taken ON Input ServicesAND Renvat Credit utilized with respect to Fourth Month of the Half year.
    Private m_I3_4_2_1_Fourth As Double

    'Repository for Cenvat Credit Taken ON Input ServicesAND Renvat Credit utilized with respect to Fifth Month of the Half year.
    Private m_I3_4_2_1_Fifth As Double


    'Repository for Cenvat Credit Taken ON Input ServicesAND Renvat Credit utilized with respect to Sixth Month of the Half year.
    Private m_I3_4_2_1_Sixth As Double

#End Region

#Region "For I-3-4-2-2"

    'Repository for Cenvat Credit Taken ON Capital GoodsAND Renvat Credit utilized with respect to First Month of the Half year.
    Private m_I3_4_2_2_First As Double


    'Repository for Cenvat Credit Taken ON Capital GoodsAND Renvat Credit utilized with respect to Second Month of the Half year.
    Private m_I3_4_2_2_Second As Double


    'Repository for Cenvat Credit Taken ON Capital GoodsAND Renvat Credit utilized with respect to Third Month of the Half year.
    Private m_I3_4_2_2_Third As Double


    'Repository for Cenvat Credit Taken ON Capital GoodsAND Renvat Credit utilized with respect to Fourth Month of the Half year.
    Private m_I3_4_2_2_Fourth As Double

    'Repository for Cenvat Credit Taken ON Capital GoodsAND Renvat Credit utilized with respect to Fifth Month of the Half year.
    Private m_I3_4_2_2_Fifth As Double


    'Repository for Cenvat Credit Taken ON Capital GoodsAND Renvat Credit utilized with respect to Sixth Month of the Half year.
    Private m_I3_4_2_2_Sixth As Double


#End Region

#Region "For I-3-4-2-3"

    'Repository for Cenvat Credit Taken ON Any other AND Renvat Credit utilized with respect to First Month of the Half year.
    Private m_I3_4_2_3_First As Double


    'Repository for Cenvat Credit Taken ON Any otherAND Renvat Credit utilized with respect to Second Month of the Half year.
    Private m_I3_4_2_3_Second As Double


    'Repository for Cenvat Credit Taken ON Any other AND Renvat Credit utilized with respect to Third Month of the Half year.
    Private m_I3_4_2_3_Third As Double


    'Repository for Cenvat Credit Taken ON Any other AND Renvat Credit utilized with respect to Fourth Month of the Half year.
    Private m_I3_4_2_3_Fourth As Double

    'Repository for Cenvat Credit Taken ON Any other AND Renvat Credit utilized with respect to Fifth Month of the Half year.
    Private m_I3_4_2_3_Fifth As Double


    'Repository for Cenvat Credit Taken ON Any other AND Renvat Credit utilized with respect to Sixth Month of the Half year.
    Private m_I3_4_2_3_Sixth As Double


#End Region

#Region "For I-3-4-2-4"

    'Repository for Cenvat Credit closing balance ON Any other AND Renvat Credit utilized with respect to First Month of the Half year.
    Private m_I3_4_2_4_First As Double


    'Repository for Cenvat Credit closing balance ON Any otherAND Renvat Credit utilized with respect to Second Month of the Half year.
    Private m_I3_4_2_4_Second As Double


    'Repository for Cenvat Credit closing balance ON Any other AND Renvat Credit utilized with respect to Third Month of the Half year.
    Private m_I3_4_2_4_Third As Double


    'Repository for Cenvat Credit closing balance ON Any other AND Renvat Credit utilized with respect to Fourth Month of the Half year.
    Private m_I3_4_2_4_Fourth As Double

    'Repository for Cenvat Credit closing balance ON Any other AND Renvat Credit utilized with respect to Fifth Month of the Half year.
    Private m_I3_4_2_4_Fifth As Double


    'Repository for Cenvat Credit closing balance ON Any other AND Renvat Credit utilized with respect to Sixth Month of the Half year.
    Private m_I3_4_2_4_Sixth As Double


#End Region


#Region "For I-3-4-3-1"
    'To be unchanged
    Private m_I3_4_3_1_First As Double

    'To be unchanged
    Private m_I3_4_3_1_Second As Double

    'To be unchanged
    Private m_I3_4_3_1_Third As Double

    'To be unchanged
    Private m_I3_4_3_1_Fourth As Double


    'To be unchanged
    Private m_I3_4_3_1_Fifth As Double

    'To be unchanged
    Private m_I3_4_3_1_Sixth As Double

#End Region

#Region "For I-3-4-3-2"
    'Specify heads etc ..
    Private m_I3_4_3_2_First As Double

    'Specify heads etc ..
    Private m_I3_4_3_2_Second As Double

    'Specify heads etc ..
    Private m_I3_4_3_2_Third As Double

    'Specify heads etc ..
    Private m_I3_4_3_2_Fourth As Double

    'Specify heads etc ..
    Private m_I3_4_3_2_Fifth As Double

    'Specify heads etc ..
    Private m_I3_4_3_2_Sixth As Double


#End Region

#Region "For I-3-4-3-3"

    'Repository for Cenvat Credit utilized for any other ON Any other AND with respect to First Month of the Half year.
    Private m_I3_4_3_3_First As Double


    'Repository for Cenvat Credit utilized for  any other ON Any otherAND with respect to Second Month of the Half year.
    Private m_I3_4_3_3_Second As Double


    'Repository for Cenvat Credit utilized for  any other ON Any other AND with respect to Third Month of the Half year.
    Private m_I3_4_3_3_Third As Double


    'Repository for Cenvat Credit utilized for any other ON Any other AND with respect to Fourth Month of the Half year.
    Private m_I3_4_3_3_Fourth As Double


    'Repository for Cenvat Credit utilized for any other ON Any other AND with respect to Fifth Month of the Half year.
    Private m_I3_4_3_3_Fifth As Double


    'Repository for Cenvat Credit utilized for any other ON Any other AND with respect to Sixth Month of the Half year.
    Private m_I3_4_3_3_Sixth As Double


#End Region


#Region "For I-3-4-4"

    'Repository for Closing balance to be carried forward
    Private m_I3_4_4_First As Double


    'Repository for Closing balance to be carried forward
    Private m_I3_4_4_Second As Double


    'Repository for Closing balance to be carried forward
    Private m_I3_4_4_Third As Double


    'Repository for Closing balance to be carried forward
    Private m_I3_4_4_Fourth As Double


    'Repository for Closing balance to be carried forward
    Private m_I3_4_4_Fifth As Double


    'Repository for Closing balance to be carried forward
    Private m_I3_4_4_Sixth As Double

#End Region


#Region "Utility functions"

    Private m_Changed As Boolean

#End Region

#Region "Indicates from which unit it comes"
    ''' <summary>
    ''' This field decides the shape of every V5 array built below. Monthly gives six entries, one
    ''' per slot; any other value gives two entries (First and Second).
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod
#End Region

    Private m_ReturnPeriod As enmST_Return_Period
    Private m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)
    Private m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Updating for V5"
    ''' <summary>
    ''' Builds the secondary higher education cess section of the V5 export from four parts: opening
    ''' balances, credit taken, credit utilized and closing balances. V5_getOpeningBalance and
    ''' V5_getCenvatCreditTaken catch their own errors and return what they had built, so a failure
    ''' inside them does not stop the other parts from being filled.
    ''' </summary>
    Public Function V5_getSHECessTakenAndUtilised() As V5.CENVATCRSHEEDUCESS
        Dim objCenvat As New V5.CENVATCRSHEEDUCESS
        Try

            With objCenvat

                .SHECOPENINGBALANCES = V5_getOpeningBalance()

                .SHECCREDITTAKENON = V5_getCenvatCreditTaken()

                .SHECCREDITUTILIZED = V5_getCenvatCreditUtilized()

                .SHECCENVATCLOBALS = V5_getClosingBalance()

            End With
            Return objCenvat
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace. The result of the
            ' OKCancel box is not read, so either button only closes it.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECessTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECessTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return objCenvat
        End Try
    End Function

    ''' <summary>
    ''' Opening balances are taken from I3_1_First to I3_1_Sixth, six entries for a monthly return
    ''' and two otherwise. The entries are added in slot order, and each one carries its own
    ''' Duration tag.
    ''' </summary>
    Private Function V5_getOpeningBalance() As V5.T_GENERAL_DATA_TWO()
        Dim objOpenBal As New List(Of V5.T_GENERAL_DATA_TWO)
        Try

            Dim o As V5.T_GENERAL_DATA_TWO = Nothing

            ' Only Monthly takes this branch; every other period value, including any added to the
            ' enum later, falls through to the two-entry branch.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                o = New V5.T_GENERAL_DATA_TWO
                With o
                    ' The durations run in the fixed order AprOct, MayNov, JunDec, JulJan, AugFeb,
                    ' SepMar. Each one pairs a month with the month six later, so the same slot
                    ' serves whichever half of the year is being filed.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' The Specified flags follow the XmlSerializer rule for optional members.
                    ' Duration is always written and Description never is, so no description text
                    ' is needed here.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes a whole number with no decimals and no group separators. For
                    ' example, 1234.6 becomes "1235", 0 becomes "0", and a negative value keeps
                    ' its sign.
                    .Value = Me.I3_1_First.ToString("F0")
                End With
                objOpenBal.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Second.ToString("F0")
                End With
                objOpenBal.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Third.ToString("F0")
                End With
                objOpenBal.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Fourth.ToString("F0")
                End With
                objOpenBal.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Fifth.ToString("F0")
                End With
                objOpenBal.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Sixth.ToString("F0")
                End With
                objOpenBal.Add(o)
            Else
                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_First.ToString("F0")
                End With
                objOpenBal.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    ' The second half-yearly value is filed under JulJan, not MayNov. Changing
                    ' this duration moves the figure to a different slot in the export.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Second.ToString("F0")
                End With
                objOpenBal.Add(o)
            End If
            ' The array keeps insertion order: six elements for a monthly return, two otherwise.
            Return objOpenBal.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After a failure, only the entries added before the exception are returned. The array
            ' can then be shorter than six or two, or empty.
            Return objOpenBal.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the credit-taken part: one member per source (inputs, capital goods, direct input
    ''' services, input service distributor, LTU inter-unit transfer and others), the specify
    ''' details, and the totals. Each member is built by its own method, so one failing does not
    ''' clear the others.
    ''' </summary>
    Private Function V5_getCenvatCreditTaken() As V5.SHECCREDITTAKENON
        Dim objCredit As New V5.SHECCREDITTAKENON
        Try

            With objCredit

                .SHECINPUTS = V5_getInputs()
                .SHECCAPITALGOODS = V5_getCapitalGoods()
                .SHECDIRECTINPUTSERVICESRECDS = V5_getDirectInputServices()
                .SHECINPUTSERVICEDISTRIBUTORRECDS = V5_getInputServiceDistributor()
                .SHECLTUINTERUNITTRANSFERS = V5_getPaymentLtuInterUnitTransfer()
                .SHECCREDITTAKENOTHERS = V5_getOtherCreditTaken()
                .PLEASESPECIFYS = V5_getTakenSpecifys()

                ' The totals come from V5_getTotalCreditTaken, not from the arrays assigned just
                ' above.
                .SHECTOTALS = V5_getTotalCreditTaken()

            End With
            Return objCredit
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCenvatCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return objCredit
        End Try
    End Function

    ''' <summary>
    ''' Credit taken on input services, read from I3_2_1_First to I3_2_1_Sixth. It uses the same
    ''' month layout and the same Duration order as the opening balances.
    ''' </summary>
    Private Function V5_getInputs() As V5.T_GENERAL_DATA_TWO()
        Dim objInputs As New List(Of V5.T_GENERAL_DATA_TWO)

        Try

            Dim o As V5.T_GENERAL_DATA_TWO = Nothing

            ' Any period other than Monthly gives the two-entry layout.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Whole-number text as with the opening balances; for example, 5000.4 becomes
                    ' "5000".
                    .Value = Me.I3_2_1_First.ToString("F0")
                End With
                objInputs.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Second.ToString("F0")
                End With
                objInputs.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Third.ToString("F0")
                End With
                objInputs.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Fourth.ToString("F0")
                End With
                objInputs.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Fifth.ToString("F0")
                End With
                objInputs.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Sixth.ToString("F0")
                End With
                objInputs.Add(o)
            Else
                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_First.ToString("F0")
                End With
                objInputs.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    ' JulJan, not MayNov, must carry the second half-yearly value so that it lines
                    ' up with the opening balance entry for the same slot.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Second.ToString("F0")
                End With
                objInputs.Add(o)
            End If
            ' The array keeps insertion order, six or two elements.
            Return objInputs.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInputs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return objInputs.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Credit taken on capital goods, read from I3_2_2_First to I3_2_2_Sixth. It uses the same
    ''' Duration order as the input services array, so entries at the same position refer to the
    ''' same month.
    ''' </summary>
    Private Function V5_getCapitalGoods() As V5.T_GENERAL_DATA_TWO()
        Dim objCapitalGoods As New List(Of V5.T_GENERAL_DATA_TWO)
        Try

            Dim o As V5.T_GENERAL_DATA_TWO = Nothing

            ' Any period other than Monthly gives the two-entry layout.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" drops the decimals; for example, 250.5 is written as a whole number
                    ' with no fraction part.
                    .Value = Me.I3_2_2_First.ToString("F0")
                End With
                objCapitalGoods.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Second.ToString("F0")
                End With
                objCapitalGoods.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Third.ToString("F0")
                End With
                objCapitalGoods.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Fourth.ToString("F0")
                End With
                objCapitalGoods.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Fifth.ToString("F0")
                End With
                objCapitalGoods.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Sixth.ToString("F0")
                End With
                objCapitalGoods.Add(o)
            Else
                o = New V5.T_GENERAL_DATA_TWO
                With o
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_First.ToString("F0")
                End With
                objCapitalGoods.Add(o)

                o = New V5.T_GENERAL_DATA_TWO
                With o
                    ' The second half-yearly value goes under JulJan, as in the other builders, to
                    ' keep the slots aligned across the section.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Second.ToString("F0")
                End With
                objCapitalGoods.Add(o)
            End If
            Return objCapitalGoods.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCapitalGoods ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCapitalGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return objCapitalGoods.ToArray()
        End Try
    End Function

#End Region

End Class
