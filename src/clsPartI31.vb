' Holds per-period figures for a credit statement and turns them into the V5 CENVATCRSTCE
' structure. V5_getCenvatTakenAndUtilised fills that structure's four sections by calling one
' getter per section, and V5_getCenvatCreditTaken fills the credit-taken section the same way,
' with one getter per line and a total. Each row getter here reads the First to Sixth slots of one
' line and formats each value as a whole-number string tagged with a Duration. It emits six rows
' when m_ReturnUnitPeriod is Monthly and two rows otherwise. Every method here catches its own
' exceptions, shows a message box and returns whatever it had built instead of rethrowing.
Imports System.Data.SqlServerCe

<Serializable()> _
Partial Public Class clsPartI31
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    'For event
    Public Event EduCessCenvatUtilizedRowChanged As EduCessCenvatUtilizedRowChangedEventHandler
    Public Event SHECessCenvatUtilizedRowChanged As SHECessCenvatUtilizedRowChangedEventHandler

    ''' <summary>
    ''' Slots for line I3_1, one per reporting position, and V5_getOpeningBalance reads them in
    ''' First-to-Sixth order. Like every accessor in this class, the setter only stores the value
    ''' and does not raise PropertyChanged, so anything bound to the object is not told of the
    ''' change.
    ''' </summary>
    Public Property I3_1_First() As Double
        Set(ByVal value As Double)
            m_I3_1_First = value
        End Set
        Get
            Return m_I3_1_First
        End Get
    End Property
    Private m_I3_1_First As Double
    ''' <summary>
    ''' Slots for line I3_2_1, which V5_getInputs reads in the same position order as the
    ''' opening-balance getter.
    ''' </summary>
    Public Property I3_2_1_First() As Double
        Set(ByVal value As Double)
            m_I3_2_1_First = value
        End Set
        Get
            Return m_I3_2_1_First
        End Get
    End Property
    Private m_I3_2_1_First As Double
    ''' <summary>
    ''' Slots for line I3_2_2, which V5_getCapitalGoods reads in the same position order.
    ''' </summary>
    Public Property I3_2_2_First() As Double
        Set(ByVal value As Double)
            m_I3_2_2_First = value
        End Set
        Get
            Return m_I3_2_2_First
        End Get
    End Property
    Private m_I3_2_2_First As Double
    ''' <summary>
    ''' Each remaining line keeps its own Double per position, and a Double starts at 0.0, so a row
    ''' formatted before any value is set comes out as "0".
    ''' </summary>
    Private m_I3_2_3_First As Double
    Private m_I3_2_4_First As Double
    Private m_I3_2_5_First As Double
    Private m_I3_2_6_First As Double
    Private m_I3_2_7_First As Double
    Private m_I3_3_1_First As Double
    Private m_I3_3_2_First As Double
    Private m_I3_3_3_First As Double
    Private m_I3_3_4_First As Double
    Private m_I3_3_5_First As Double
    Private m_I3_3_6_First As Double
    Private m_I3_3_7_First As Double
    Private m_I3_3_8_First As Double
    Private m_I3_3_9_First As Double
    Private m_I3_4_First As Double
    ''' <summary>
    ''' Second-position slots: in the Monthly layout they feed the MayNov row, while in the two-row
    ''' layout they feed the JulJan row, so the same field lands on a different Duration depending
    ''' on m_ReturnUnitPeriod.
    ''' </summary>
    Public Property I3_1_Second() As Double
        Set(ByVal value As Double)
            m_I3_1_Second = value
        End Set
        Get
            Return m_I3_1_Second
        End Get
    End Property
    Private m_I3_1_Second As Double
    Public Property I3_2_1_Second() As Double
        Set(ByVal value As Double)
            m_I3_2_1_Second = value
        End Set
        Get
            Return m_I3_2_1_Second
        End Get
    End Property
    Private m_I3_2_1_Second As Double
    Public Property I3_2_2_Second() As Double
        Set(ByVal value As Double)
            m_I3_2_2_Second = value
        End Set
        Get
            Return m_I3_2_2_Second
        End Get
    End Property
    Private m_I3_2_2_Second As Double
    Private m_I3_2_3_Second As Double
    Private m_I3_2_4_Second As Double
    Private m_I3_2_5_Second As Double
    Private m_I3_2_6_Second As Double
    Private m_I3_2_7_Second As Double
    Private m_I3_3_1_Second As Double
    Private m_I3_3_2_Second As Double
    Private m_I3_3_3_Second As Double
    Private m_I3_3_4_Second As Double
    Private m_I3_3_5_Second As Double
    Private m_I3_3_6_Second As Double
    Private m_I3_3_7_Second As Double
    Private m_I3_3_8_Second As Double
    Private m_I3_3_9_Second As Double
    Private m_I3_4_Second As Double
    ''' <summary>
    ''' Third-position slots, which only the Monthly branches of the row getters read, as the JunDec
    ''' row.
    ''' </summary>
    Public Property I3_1_Third() As Double
        Set(ByVal value As Double)
            m_I3_1_Third = value
        End Set
        Get
            Return m_I3_1_Third
        End Get
    End Property
    Private m_I3_1_Third As Double
    Public Property I3_2_1_Third() As Double
        Set(ByVal value As Double)
            m_I3_2_1_Third = value
        End Set
        Get
            Return m_I3_2_1_Third
        End Get
    End Property
    Private m_I3_2_1_Third As Double
    Public Property I3_2_2_Third() As Double
        Set(ByVal value As Double)
            m_I3_2_2_Third = value
        End Set
        Get
            Return m_I3_2_2_Third
        End Get
    End Property
    Private m_I3_2_2_Third As Double
    Private m_I3_2_3_Third As Double
    Private m_I3_2_4_Third As Double
    Private m_I3_2_5_Third As Double
    Private m_I3_2_6_Third As Double
    Private m_I3_2_7_Third As Double
    Private m_I3_3_1_Third As Double
    Private m_I3_3_2_Third As Double
    Private m_I3_3_3_Third As Double
    Private m_I3_3_4_Third As Double
    Private m_I3_3_5_Third As Double
    Private m_I3_3_6_Third As Double
    Private m_I3_3_7_Third As Double
    Private m_I3_3_8_Third As Double
    Private m_I3_3_9_Third As Double
    Private m_I3_4_Third As Double
    ''' <summary>
    ''' Fourth-position slots, which only the Monthly branches read, as the JulJan row; the two-row
    ''' branches never read them, even though they also emit a JulJan row.
    ''' </summary>
    Public Property I3_1_Fourth() As Double
        Set(ByVal value As Double)
            m_I3_1_Fourth = value
        End Set
        Get
            Return m_I3_1_Fourth
        End Get
    End Property
    Private m_I3_1_Fourth As Double
    Public Property I3_2_1_Fourth() As Double
        Set(ByVal value As Double)
            m_I3_2_1_Fourth = value
        End Set
        Get
            Return m_I3_2_1_Fourth
        End Get
    End Property
    Private m_I3_2_1_Fourth As Double
    Public Property I3_2_2_Fourth() As Double
        Set(ByVal value As Double)
            m_I3_2_2_Fourth = value
        End Set
        Get
            Return m_I3_2_2_Fourth
        End Get
    End Property
    Private m_I3_2_2_Fourth As Double
    Private m_I3_2_3_Fourth As Double
    Private m_I3_2_4_Fourth As Double
    Private m_I3_2_5_Fourth As Double
    Private m_I3_2_6_Fourth As Double
    Private m_I3_2_7_Fourth As Double
    Private m_I3_3_1_Fourth As Double
    Private m_I3_3_2_Fourth As Double
    Private m_I3_3_3_Fourth As Double
    Private m_I3_3_4_Fourth As Double
    Private m_I3_3_5_Fourth As Double
    Private m_I3_3_6_Fourth As Double
    Private m_I3_3_7_Fourth As Double
    Private m_I3_3_8_Fourth As Double
    Private m_I3_3_9_Fourth As Double
    Private m_I3_4_Fourth As Double
    ''' <summary>
    ''' Fifth and Sixth slots feed the AugFeb and SepMar rows respectively, again only in the
    ''' Monthly branches.
    ''' </summary>
    Private m_I3_1_Fifth As Double
    Private m_I3_2_1_Fifth As Double
    Private m_I3_2_2_Fifth As Double
    Private m_I3_2_3_Fifth As Double
    Private m_I3_2_4_Fifth As Double
    Private m_I3_2_5_Fifth As Double
    Private m_I3_2_6_Fifth As Double
    Private m_I3_2_7_Fifth As Double
    Private m_I3_3_1_Fifth As Double
    Private m_I3_3_2_Fifth As Double
    Private m_I3_3_3_Fifth As Double
    Private m_I3_3_4_Fifth As Double
    Private m_I3_3_5_Fifth As Double
    Private m_I3_3_6_Fifth As Double
    Private m_I3_3_7_Fifth As Double
    Private m_I3_3_8_Fifth As Double
    Private m_I3_3_9_Fifth As Double
    Private m_I3_4_Fifth As Double
    Private m_I3_1_Sixth As Double
    Private m_I3_2_1_Sixth As Double
    Private m_I3_2_2_Sixth As Double
    Private m_I3_2_3_Sixth As Double
    Private m_I3_2_4_Sixth As Double
    Private m_I3_2_5_Sixth As Double
    Private m_I3_2_6_Sixth As Double
    Private m_I3_2_7_Sixth As Double
    Private m_I3_3_1_Sixth As Double
    Private m_I3_3_2_Sixth As Double
    Private m_I3_3_3_Sixth As Double
    Private m_I3_3_4_Sixth As Double
    Private m_I3_3_5_Sixth As Double
    Private m_I3_3_6_Sixth As Double
    Private m_I3_3_7_Sixth As Double
    Private m_I3_3_8_Sixth As Double
    Private m_I3_3_9_Sixth As Double
    Private m_I3_4_Sixth As Double

    Private IsBusyInCalculating As Boolean
    Private m_Changed As Boolean

    ''' <summary>
    ''' BindingList raises ListChanged when entries are added or removed, so any consumer bound to
    ''' these lists sees the error and warning entries change.
    ''' </summary>
    Private m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)
    Private m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)

    ''' <summary>
    ''' Required by INotifyPropertyChanged; none of the accessors above raise it, so a notification
    ''' only happens where code raises it explicitly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Builds the top-level statement by assigning its four sections in a fixed order: opening
    ''' balances, credit taken, credit utilised, closing balances. The opening-balance and
    ''' credit-taken getters trap their own exceptions. A failure inside either one shows that
    ''' getter's own dialog and returns its partial result, and the remaining sections are still
    ''' filled.
    ''' </summary>
    Public Function V5_getCenvatTakenAndUtilised() As V5.CENVATCRSTCE
        Dim Ret As New V5.CENVATCRSTCE
        Try
            With Ret
                ' The opening-balance array holds six rows or two, depending on m_ReturnUnitPeriod
                ' at the time of the call.
                .OPENINGBALANCES = V5_getOpeningBalance()
                .CREDITTAKENON = V5_getCenvatCreditTaken()
                .CREDITUTILIZED = V5_getCenvatCREDITUTILIZED()
                .CENVATCLOBALS = V5_getClosingBalance()
            End With

            Return Ret
        Catch ex As Exception
            ' Under a debugger the dialog puts the tag, the message and the stack on separate
            ' lines, e.g. "V5.getCenvatTakenAndUtilised : " then "Err: <message>" then "Stack:
            ' <trace>". The OK/Cancel answer is not read. Without a debugger only the tag and the
            ' message are shown.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCenvatTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partly filled object rather than Nothing, so sections assigned before
            ' the failure are kept and later ones stay as the new object had them.
            Return Ret
        End Try
    End Function

    ''' <summary>
    ''' Produces the opening-balance rows from the I3_1 slots. In the Monthly layout it emits six
    ''' rows: First to Sixth, tagged AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar in that
    ''' order. Otherwise it emits two rows, First as AprOct and Second as JulJan. Row order in the
    ''' result is the order of the Add calls.
    ''' </summary>
    Private Function V5_getOpeningBalance() As V5.T_GENERAL_DATA_TWO()
        Dim Ret As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            ' One variable is reused, but each row is a new object, so setting fields on the next
            ' row never alters a row already added to the list.
            Dim SingleRow As V5.T_GENERAL_DATA_TWO = Nothing
            ' Any value other than Monthly takes the two-row branch; there is no third layout.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' The Specified flags mark Duration as present and Description as absent on
                    ' every row these getters produce.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds the Double to a whole number with no thousands separator, e.g.
                    ' 1234.6 becomes "1235" and 0 becomes "0", so fractional amounts never reach
                    ' the output.
                    .Value = I3_1_First.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Third.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0")
                End With
                Ret.Add(SingleRow)

            Else
                ' Two-row layout: First still maps to AprOct, but Second maps to JulJan here
                ' instead of MayNov. For example, I3_1_First = 1000 and I3_1_Second = 250.6 give
                ' AprOct "1000" and JulJan "251".
                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                Ret.Add(SingleRow)

            End If
            ' ToArray copies the list into a new array sized to the rows added, 6 in the Monthly
            ' layout and 2 otherwise.
            Return Ret.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure, the rows added before the exception are still returned, so the array can
            ' be shorter than 6 or 2.
            Return Ret.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Assembles the credit-taken section from one getter per credit line, then the other-credit
    ''' and specify entries, and the total last. Members are assigned in the order written. If a
    ''' getter lets an exception escape, the members after it stay unset and the partly filled
    ''' object is returned after the dialog.
    ''' </summary>
    Private Function V5_getCenvatCreditTaken() As V5.CREDITTAKENON
        Dim Ret As New V5.CREDITTAKENON
        Try
            With Ret
                ' The inputs array follows the same six-or-two row layout as the opening balances.
                .INPUTS = V5_getInputs()
                .CAPITALGOODS = V5_getCapitalGoods()
                .DIRECTINPUTSERVICESRECDS = V5_getDirectInputServices()
                .INPUTSERVICEDISTRIBUTORRECDS = V5_getInputServiceDistributor()
                .LTUINTERUNITTRANSFERS = V5_getPaymentLtuInterUnitTransfer()
                .CREDITTAKENOTHERS = V5_getOtherCreditTaken()
                .PLEASESPECIFYS = V5_getTakenSpecifys()
                .TOTALS = V5_getTotalCreditTaken()

            End With

            Return Ret
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCenvatCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returning Ret instead of Nothing lets V5_getCenvatTakenAndUtilised still assign a
            ' CREDITTAKENON object after an error here.
            Return Ret
        End Try
    End Function

    ''' <summary>
    ''' Same row layout as V5_getOpeningBalance, reading the I3_2_1 slots: six rows for Monthly,
    ''' otherwise First as AprOct and Second as JulJan.
    ''' </summary>
    Private Function V5_getInputs() As V5.T_GENERAL_DATA_TWO()
        Dim Ret As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim SingleRow As V5.T_GENERAL_DATA_TWO = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Example: I3_2_1_First = 1500.4 yields Value "1500" on the AprOct row, and a
                    ' negative amount keeps its minus sign.
                    .Value = I3_2_1_First.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Third.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fourth.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Sixth.ToString("F0")
                End With
                Ret.Add(SingleRow)

            Else
                ' Fourth to Sixth are not read in this branch, so values left in those slots from
                ' a Monthly entry do not reach the output.
                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                Ret.Add(SingleRow)

            End If
            ' The result holds 6 rows for Monthly and 2 otherwise, in Duration order as added
            ' above.
            Return Ret.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInputs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built before the failure, matching the partial-result behaviour of
            ' the other getters.
            Return Ret.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same layout again over the I3_2_2 slots. Each getter repeats the position-to-Duration
    ''' mapping, so a change to that mapping has to be made in each of them alike.
    ''' </summary>
    Private Function V5_getCapitalGoods() As V5.T_GENERAL_DATA_TWO()
        Dim Ret As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim SingleRow As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly selects the six-row layout; every other m_ReturnUnitPeriod value gives two
            ' rows.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The First slot always becomes the AprOct row in both layouts, e.g. 80000.5
                    ' is written as "80000" or "80001" depending on how F0 rounds the midpoint.
                    .Value = I3_2_2_First.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Third.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fourth.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fifth.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Sixth.ToString("F0")
                End With
                Ret.Add(SingleRow)

            Else
                ' Two-row branch: only I3_2_2_First and I3_2_2_Second are read, as AprOct and
                ' JulJan.
                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_First.ToString("F0")
                End With
                Ret.Add(SingleRow)

                SingleRow = New V5.T_GENERAL_DATA_TWO
                With SingleRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As in the other getters, the Second slot becomes JulJan here, while in the
                    ' Monthly branch JulJan comes from Fourth.
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                Ret.Add(SingleRow)

            End If
            Return Ret.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCapitalGoods ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCapitalGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows are returned on failure, as in the other row getters.
            Return Ret.ToArray
        End Try
    End Function

End Class
