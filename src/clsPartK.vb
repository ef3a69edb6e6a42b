' Holds the self-assessment declaration of a return: five clause flags, the assessee's name and
' place, the return date, the STRP/CFC identification number and name, and the financial year and
' return period. All of these are exposed as properties, and most setters raise PropertyChanged
' for data binding. Validate switches on the required clause flags, checks the fields and refills
' the ErrorMessages and WarningMessages binding lists in place, returning True only when no errors
' were found. The four getSelfAssessmentMemo functions copy the same state into the memorandum
' type of the V4, V5, V6 or ST3V3 namespace. The constructor must create both lists before it
' calls Validate, because Validate clears them.
Imports System.ComponentModel

<Serializable()> _
Public Class clsPartK
    Implements System.ComponentModel.INotifyPropertyChanged
#Region "Return Properties   "
    ''' <summary>
    ''' Builds a V5 memorandum straight from the current property values; it does not run Validate,
    ''' so unchecked or empty fields are copied as they are.
    ''' </summary>
    Public Function V5_getSelfAssessmentMemo() As V5.SELFASSESSMENTMEMORANDUM
        Dim oRet As New V5.SELFASSESSMENTMEMORANDUM
        Try
            With oRet
                ' Each clause flag maps True to Y and False to N; IIf returns Object, so the
                ' chosen enum value is converted back to the field's type on assignment.
                .DECLPARTICULAR = IIf(A_ClasueChecked, V5.AT_BOOLEAN_YN.Y, V5.AT_BOOLEAN_YN.N)
                .DECLCENVAT = IIf(B_ClasueChecked, V5.AT_BOOLEAN_YN.Y, V5.AT_BOOLEAN_YN.N)
                .DECLINTRSTLVBL = IIf(C_ClasueChecked, V5.AT_BOOLEAN_YN.Y, V5.AT_BOOLEAN_YN.N)
                .DECLLATEFILNG = IIf(D_ClasueChecked, V5.AT_BOOLEAN_YN.Y, V5.AT_BOOLEAN_YN.N)
                .DECLAUTH = IIf(E_ClasueChecked, V5.AT_BOOLEAN_YN.Y, V5.AT_BOOLEAN_YN.N)
                .NAME = AssesseeName
                .PLACE = AssesseePlace
                ' Produces a dd/MM/yyyy string by zero-padding each part, e.g. 5 March 2013 gives
                ' 05/03/2013, and the unset value 1 January 1900 gives 01/01/1900.
                .DATE = String.Format("{0}/{1}/{2}", AssessmentDate.Day.ToString.PadLeft(2, "0"c), AssessmentDate.Month.ToString.PadLeft(2, "0"c), AssessmentDate.Year.ToString.PadLeft(4, "0"c))
                .STRPIDNO = STRP_CFC_IdNo
                .STRPNAME = STRP_CFC_Name
            End With
            Return oRet
        Catch ex As Exception
            ' With a debugger attached the message includes the stack trace. In both branches the
            ' partly filled memorandum is still returned, so the caller gets whatever fields were
            ' set before the failure.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSelfAssessmentMemo ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSelfAssessmentMemo " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return oRet
        End Try
    End Function
    ''' <summary>
    ''' Same mapping as V5_getSelfAssessmentMemo but into the V4 type; on failure it shows a plain
    ''' message and returns the partly filled object.
    ''' </summary>
    Public Function V4_getSelfAssessmentMemo() As V4.SELFASSESSMENTMEMORANDUM
        Dim oRet As New V4.SELFASSESSMENTMEMORANDUM
        Try
            With oRet
                .DECLPARTICULAR = IIf(A_ClasueChecked, V4.AT_BOOLEAN_YN.Y, V4.AT_BOOLEAN_YN.N)
                .DECLCENVAT = IIf(B_ClasueChecked, V4.AT_BOOLEAN_YN.Y, V4.AT_BOOLEAN_YN.N)
                .DECLINTRSTLVBL = IIf(C_ClasueChecked, V4.AT_BOOLEAN_YN.Y, V4.AT_BOOLEAN_YN.N)
                .DECLLATEFILNG = IIf(D_ClasueChecked, V4.AT_BOOLEAN_YN.Y, V4.AT_BOOLEAN_YN.N)
                .DECLAUTH = IIf(E_ClasueChecked, V4.AT_BOOLEAN_YN.Y, V4.AT_BOOLEAN_YN.N)
                .NAME = AssesseeName
                .PLACE = AssesseePlace
                .DATE = String.Format("{0}/{1}/{2}", AssessmentDate.Day.ToString.PadLeft(2, "0"c), AssessmentDate.Month.ToString.PadLeft(2, "0"c), AssessmentDate.Year.ToString.PadLeft(4, "0"c))
                .STRPIDNO = STRP_CFC_IdNo
                .STRPNAME = STRP_CFC_Name
            End With
            Return oRet
        Catch ex As Exception
            MessageBox.Show("getSelfAssessmentMemo " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oRet
        End Try
    End Function
    ''' <summary>
    ''' Same mapping into the V6 type, with the debugger-aware error message used by the V5 builder;
    ''' it is only visible inside the assembly.
    ''' </summary>
    Friend Function V6_getSelfAssessmentMemo() As V6.SELFASSESSMENTMEMORANDUM
        Dim oRet As New V6.SELFASSESSMENTMEMORANDUM
        Try
            With oRet
                .DECLPARTICULAR = IIf(A_ClasueChecked, V6.AT_BOOLEAN_YN.Y, V6.AT_BOOLEAN_YN.N)
                .DECLCENVAT = IIf(B_ClasueChecked, V6.AT_BOOLEAN_YN.Y, V6.AT_BOOLEAN_YN.N)
                .DECLINTRSTLVBL = IIf(C_ClasueChecked, V6.AT_BOOLEAN_YN.Y, V6.AT_BOOLEAN_YN.N)
                .DECLLATEFILNG = IIf(D_ClasueChecked, V6.AT_BOOLEAN_YN.Y, V6.AT_BOOLEAN_YN.N)
                .DECLAUTH = IIf(E_ClasueChecked, V6.AT_BOOLEAN_YN.Y, V6.AT_BOOLEAN_YN.N)
                .NAME = AssesseeName
                .PLACE = AssesseePlace
                .DATE = String.Format("{0}/{1}/{2}", AssessmentDate.Day.ToString.PadLeft(2, "0"c), AssessmentDate.Month.ToString.PadLeft(2, "0"c), AssessmentDate.Year.ToString.PadLeft(4, "0"c))
                .STRPIDNO = STRP_CFC_IdNo
                .STRPNAME = STRP_CFC_Name
            End With
            Return oRet
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSelfAssessmentMemo ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSelfAssessmentMemo " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return oRet
        End Try
    End Function
    ''' <summary>
    ''' Same mapping into the ST3V3 type, with a plain error message.
    ''' </summary>
    Public Function getSelfAssessmentMemo_Ver3() As ST3V3.SELFASSESSMENTMEMORANDUM
        Dim oRet As New ST3V3.SELFASSESSMENTMEMORANDUM
        Try
            With oRet
                .DECLPARTICULAR = IIf(A_ClasueChecked, ST3V3.AT_BOOLEAN_YN.Y, ST3V3.AT_BOOLEAN_YN.N)
                .DECLCENVAT = IIf(B_ClasueChecked, ST3V3.AT_BOOLEAN_YN.Y, ST3V3.AT_BOOLEAN_YN.N)
                .DECLINTRSTLVBL = IIf(C_ClasueChecked, ST3V3.AT_BOOLEAN_YN.Y, ST3V3.AT_BOOLEAN_YN.N)
                .DECLLATEFILNG = IIf(D_ClasueChecked, ST3V3.AT_BOOLEAN_YN.Y, ST3V3.AT_BOOLEAN_YN.N)
                .DECLAUTH = IIf(E_ClasueChecked, ST3V3.AT_BOOLEAN_YN.Y, ST3V3.AT_BOOLEAN_YN.N)
                .NAME = AssesseeName
                .PLACE = AssesseePlace
                .DATE = String.Format("{0}/{1}/{2}", AssessmentDate.Day.ToString.PadLeft(2, "0"c), AssessmentDate.Month.ToString.PadLeft(2, "0"c), AssessmentDate.Year.ToString.PadLeft(4, "0"c))
                .STRPIDNO = STRP_CFC_IdNo
                .STRPNAME = STRP_CFC_Name
            End With
            Return oRet
        Catch ex As Exception
            MessageBox.Show("getSelfAssessmentMemo_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oRet
        End Try
    End Function
#End Region

#Region "Propties"
    ''' <summary>
    ''' Backing fields for the five clause flags; the constructor sets A, B, C and E to True and D
    ''' to False, and Validate may switch A, B, C and E back on.
    ''' </summary>
    Private m_A_ClasueChecked As Boolean
    Private m_B_ClasueChecked As Boolean
    Private m_C_ClasueChecked As Boolean
    Private m_D_ClasueChecked As Boolean
    Private m_E_ClasueChecked As Boolean
    Private m_STRP_CFC_IdNo As String
    Private m_STRP_CFC_Name As String
    Private m_AssesseeName As String
    Private m_AssesseePlace As String
    ''' <summary>
    ''' 1 January 1900 serves as the 'no date entered' value in the constructor, InitNew and
    ''' Validate.
    ''' </summary>
    Private m_AssessmentDate As DateTime
    Private m_FinancialYear As String
    Private m_ReturnPeriod As enmST_Return_Period
    ''' <summary>
    ''' Starts at Select; its setter raises no change notification.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Private m_WarningMessages As BindingList(Of clsValidateInfo)

    ''' <summary>
    ''' Raised right after PropertyChanged, and only when AssessmentDate actually changes to a
    ''' different value.
    ''' </summary>
    Public Event AssessmentDateChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Properties As Public"
    Public Property A_ClasueChecked() As Boolean
        Get
            Return m_A_ClasueChecked
        End Get
        Set(ByVal value As Boolean)
            ' Notification fires only on a real change, so assigning the current value raises
            ' nothing.
            If m_A_ClasueChecked <> value Then
                m_A_ClasueChecked = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("A_ClasueChecked"))
            End If
        End Set
    End Property
    Public Property B_ClasueChecked() As Boolean
        Get
            Return m_B_ClasueChecked
        End Get
        Set(ByVal value As Boolean)
            If m_B_ClasueChecked <> value Then
                m_B_ClasueChecked = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B_ClasueChecked"))
            End If
        End Set
    End Property
    Public Property C_ClasueChecked() As Boolean
        Get
            Return m_C_ClasueChecked
        End Get
        Set(ByVal value As Boolean)
            If m_C_ClasueChecked <> value Then
                m_C_ClasueChecked = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("C_ClasueChecked"))
            End If
        End Set
    End Property
    Public Property D_ClasueChecked() As Boolean
        Get
            Return m_D_ClasueChecked
        End Get
        Set(ByVal value As Boolean)
            If m_D_ClasueChecked <> value Then
                m_D_ClasueChecked = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("D_ClasueChecked"))
            End If
        End Set
    End Property
    Public Property E_ClasueChecked() As Boolean
        Get
            Return m_E_ClasueChecked
        End Get
        Set(ByVal value As Boolean)
            If m_E_ClasueChecked <> value Then
                m_E_ClasueChecked = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E_ClasueChecked"))
            End If
        End Set
    End Property

    Public Property STRP_CFC_IdNo() As String
        Get
            Return m_STRP_CFC_IdNo
        End Get
        Set(ByVal Value As String)
            ' Non-empty input is trimmed before it is stored, while Nothing and empty strings are
            ' stored as given. Unlike the flag setters, this raises PropertyChanged on every
            ' assignment, even when the value is unchanged; the other string properties below
            ' follow the same rule.
            If Not String.IsNullOrEmpty(Value) Then Value = Value.Trim()
            m_STRP_CFC_IdNo = Value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("STRP_CFC_IdNo"))
        End Set
    End Property

    Public Property STRP_CFC_Name() As String
        Get
            Return m_STRP_CFC_Name
        End Get
        Set(ByVal Value As String)
            If Not String.IsNullOrEmpty(Value) Then Value = Value.Trim()
            m_STRP_CFC_Name = Value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("STRP_CFC_Name"))
        End Set
    End Property
    Public Property AssesseeName() As String
        Get
            Return m_AssesseeName
        End Get
        Set(ByVal Value As String)
            If Not String.IsNullOrEmpty(Value) Then Value = Value.Trim()
            m_AssesseeName = Value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AssesseeName"))
        End Set
    End Property
    Public Property AssesseePlace() As String
        Get
            Return m_AssesseePlace
        End Get
        Set(ByVal Value As String)
            If Not String.IsNullOrEmpty(Value) Then Value = Value.Trim()
            m_AssesseePlace = Value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AssesseePlace"))
        End Set
    End Property

    Public Property AssessmentDate() As DateTime
        Get
            Return m_AssessmentDate
        End Get
        Set(ByVal value As DateTime)
            ' Both PropertyChanged and AssessmentDateChanged fire, in that order, and only when
            ' the stored date differs.
            If m_AssessmentDate <> value Then
                m_AssessmentDate = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AssessmentDate"))
                RaiseEvent AssessmentDateChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property FinancialYear() As String
        Get
            Return m_FinancialYear
        End Get
        Set(ByVal Value As String)
            If Not String.IsNullOrEmpty(Value) Then Value = Value.Trim()
            m_FinancialYear = Value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FinancialYear"))
        End Set
    End Property
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Stored without raising PropertyChanged, so bound controls are not told when the
            ' period changes.
            m_ReturnPeriod = value
        End Set
    End Property
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Validate clears and refills this list instead of replacing it, so a control bound to it
    ''' keeps seeing new results; a list assigned through this setter is not the one such a control
    ''' holds.
    ''' </summary>
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property
#End Region
    Friend Shared Function ValidateReturnDate(ByVal Owner As Object _
                                               , ByVal ReturnDate As Date _
                                               , ByVal ReturnPeriod As enmST_Return_Period _
                                               , ByVal FinancialYear As String _
                                               , ByRef _tempErrorList As List(Of clsValidateInfo)) As Boolean
        Try
        Catch ex As Exception
            MessageBox.Show("ValidateReturnDate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Collects errors into a local list, then copies them into ErrorMessages. It returns True only
    ''' if none were found, and as side effects it may switch clause flags on, which raises
    ''' PropertyChanged.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim _tempErrorList As New List(Of clsValidateInfo), _tempWarningList As New List(Of clsValidateInfo)
            Dim _msg As String

            ' by default make True
            If Not A_ClasueChecked Then A_ClasueChecked = True
            If Not B_ClasueChecked Then B_ClasueChecked = True
            ' For FinancialYear "2012" with the July_September2012_13 period, C and E keep
            ' whatever the user chose; for every other combination they are forced to True. D is
            ' never forced.
            If FinancialYear = "2012" AndAlso ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                'do nothing
            Else
                If Not C_ClasueChecked Then C_ClasueChecked = True
                If Not E_ClasueChecked Then E_ClasueChecked = True
            End If
            ' IsNullOrEmpty is tested first so Trim is never called on Nothing, and a name of
            ' spaces only counts as empty. The 50-character limit applies to the trimmed text,
            ' e.g. 51 non-blank characters fail while 50 pass.
            If String.IsNullOrEmpty(AssesseeName) OrElse AssesseeName.Trim.Length = 0 Then
                _msg = "Please fill Name of Assessee."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties Assessee Name", String.Format(_msg), ValidationResultType.Error))
            ElseIf AssesseeName.Trim.Length > 50 Then
                _msg = "Assessee Name length should not exceed 50 characters."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties Assessee Name", String.Format(_msg), ValidationResultType.Error))
            End If

            If String.IsNullOrEmpty(AssesseePlace) OrElse AssesseePlace.Trim.Length = 0 Then
                _msg = "Please fill return filing Place."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties", String.Format(_msg), ValidationResultType.Error))
            End If
            ' Matches the value set by the constructor and InitNew, so an untouched date is
            ' reported as missing.
            If AssessmentDate = New Date(1900, 1, 1) Then
                _msg = "Please specify the date of return."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties", String.Format(_msg), ValidationResultType.Error))
            End If
            ' Runs only when a financial year is set; the Boolean it returns is not used here.
            If Not String.IsNullOrEmpty(FinancialYear) Then ValidateReturnDate(Me, AssessmentDate, ReturnPeriod, FinancialYear, _tempErrorList)
            ' Formatting and reparsing drops the time of day so only calendar dates are compared;
            ' both directions use the current culture's month names.
            Dim tmpDt As Date = CDate(AssessmentDate.ToString("dd-MMM-yyyy"))
            Dim tsDifference As TimeSpan = tmpDt.Subtract(Today)
            ' TimeSpan.Days counts whole days, so a date equal to today gives 0 and passes,
            ' tomorrow gives 1 and is an error, and past dates, including the 1900 value, give
            ' negative numbers.
            If tsDifference.Days >= 1 Then
                _msg = "Return filing date can not be future date."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties Date", String.Format(_msg), ValidationResultType.Error))
            End If

            ' The STRP/CFC pair must be either both blank or both filled. With a name but no
            ' number this error is added, and the next check covers a number with no name; two
            ' blanks add nothing.
            If (String.IsNullOrEmpty(STRP_CFC_IdNo) OrElse STRP_CFC_IdNo.Trim.Length = 0) AndAlso Not (String.IsNullOrEmpty(STRP_CFC_Name) OrElse STRP_CFC_Name.Trim.Length = 0) Then
                _msg = "Please fill Identification No. of STRP/CFC."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties STRP/CFC Id", String.Format(_msg), ValidationResultType.Error))
            End If
            If (String.IsNullOrEmpty(STRP_CFC_Name) OrElse STRP_CFC_Name.Trim.Length = 0) AndAlso Not (String.IsNullOrEmpty(STRP_CFC_IdNo) OrElse STRP_CFC_IdNo.Trim.Length = 0) Then
                _msg = "Please fill Name of STRP/CFC."
                _tempErrorList.Add(New clsValidateInfo(Me, "Return Properties STRP/CFC Name", String.Format(_msg), ValidationResultType.Error))
            End If
            ' Select here means the user never chose a period.
            If ReturnPeriod = enmST_Return_Period.Select Then
                _msg = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                _tempErrorList.Add(New clsValidateInfo(Me, "Part I 3.2 ", _msg, ValidationResultType.Error))
            End If
            ' The lists are emptied and refilled only after every check has run, so an exception
            ' earlier leaves the previous results in place; both lists must already exist, or
            ' Clear fails.
            ErrorMessages.Clear()
            For Each errItem As clsValidateInfo In _tempErrorList
                ErrorMessages.Add(errItem)
            Next
            WarningMessages.Clear()
            For Each wrnItem As clsValidateInfo In _tempWarningList
                WarningMessages.Add(wrnItem)
            Next
            ' Warnings do not affect the result; only the count of errors matters.
            Return (_tempErrorList.Count <= 0)
        Catch ex As Exception
            ' Any exception shows a message and reports failure without touching the lists if it
            ' happened before they were cleared.
            MessageBox.Show("Validate K  " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Creates the message lists first, because Validate clears them, then sets defaults and
    ''' validates once so the lists reflect the empty starting state.
    ''' </summary>
    Public Sub New()
        Try
            'Errors and warnings as Binding List
            ErrorMessages = New BindingList(Of clsValidateInfo)
            WarningMessages = New BindingList(Of clsValidateInfo)

            ' Each assignment raises PropertyChanged, but no outside handler can be attached yet
            ' inside the constructor.
            A_ClasueChecked = True
            B_ClasueChecked = True
            C_ClasueChecked = True
            D_ClasueChecked = False
            E_ClasueChecked = True
            ' Strings start empty rather than Nothing, so the memorandum builders copy empty text
            ' until the user fills them in.
            STRP_CFC_IdNo = ""
            STRP_CFC_Name = ""
            AssesseeName = ""
            AssesseePlace = ""
            AssessmentDate = New Date(1900, 1, 1)
            ' With an empty name and place and the 1900 date, this fills ErrorMessages with at
            ' least those three errors, so a new instance starts out invalid.
            Validate()
        Catch ex As Exception
            MessageBox.Show("New PartK " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    ''' <summary>
    ''' Restores missing message lists and resets the date to the 1900 value; AssessmentDateChanged
    ''' fires only if the date was different. Other fields keep their current values.
    ''' </summary>
    Public Sub InitNew()
        Try
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)
            AssessmentDate = New Date(1900, 1, 1)
        Catch ex As Exception
            MessageBox.Show("InitNew PartK " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The INotifyPropertyChanged event raised by the notifying setters above, which binding code
    ''' subscribes to.
    ''' </summary>
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
