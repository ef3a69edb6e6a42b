' Holds the header data of one return: assessee and STRP/CFC details, return period, financial
' year, filing date, payment mode, tax-payable switches, row flags and file metadata. Each setter
' stores its field and raises PropertyChanged so listeners see the new value. Most setters also
' set Changed to True, but only when the value really differs, and the constructor clears that
' flag at the end through ResetChanges. Each Validate function returns an empty string when its
' check passes, or a '>' header line followed by indented reasons, so callers can join several
' results into one message. Copy builds a fresh instance through the setters, while Accept
' overwrites this instance's fields directly without events.
Imports System.ComponentModel

''' <summary>
''' Marked Serializable, so every m_ field below, including the m_Changed dirty flag, is part of a
''' serialized instance.
''' </summary>
<Serializable()> Public Class clsReturnProperty
    Implements INotifyPropertyChanged
#Region "VARIABLE"

    ''' <summary>
    ''' Dirty flag. It is set by the setters of the tracked properties and cleared by ResetChanges.
    ''' The STRP/CFC fields, place, assessee name, STC number and file metadata setters never touch
    ''' it.
    ''' </summary>
    Private m_Changed As Boolean
    Private m_STRP_CFC_IdNo As String
    Private m_STRP_CFC_Name As String
    Private m_AssesseePlace As String

    Private m_AssesseeName As String
    Private m_STCNumber As String

    Private m_LargeTaxPayer As Boolean
    ''' <summary>
    ''' enmST_Return_Period.Select is the not-yet-chosen value that ValidateReturnPeriod rejects.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period

    Private m_FinancialYear As String
    Private m_FilingDate As Date
    ''' <summary>
    ''' enmST_Remittance.Select plays the same role for ValidatePaymentMode.
    ''' </summary>
    Private m_PaymentMode As enmST_Remittance

    Private m_FileName As String
    Private m_FileCtreated As Date
    Private m_FileModified As Date


    Private m_ReverseCharge As Boolean
    Private m_Abatement As Boolean
    Private m_ServiceTaxPayable As Boolean
    Private m_EduCessPayable As Boolean
    Private m_SHECPayable As Boolean
    Private m_SBCessPayable As Boolean
    Private m_KrishiKalyanPayable As Boolean
    ''' <summary>
    ''' Starts True at field initialization. The constructor assigns True again, so that setter sees
    ''' no difference and raises nothing for this property.
    ''' </summary>
    Private m_AddAdvaloremPercentToReverseCharge As Boolean = True

    Private m_D1Row As Boolean
    Private m_DA1Row As Boolean
    Private m_DB1Row As Boolean
    Private m_E1Row As Boolean
    Private m_F1Row As Boolean

#End Region


#Region "PROPERTY"

    ''' <summary>
    ''' This variable tells us whether we've made any change or not for new file or modify
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            ' Plain assignment with no PropertyChanged event, so listeners are not told when the
            ' dirty flag flips.
            m_Changed = value
        End Set
    End Property
    ''' <summary>
    ''' Called last in New so that the default assignments made there do not leave a freshly built
    ''' object marked as changed.
    ''' </summary>
    Public Sub ResetChanges()
        Changed = False
    End Sub
#Region "PART A"
    ''' <summary>
    ''' Identification No. of STRP/CFC 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property STRP_CFC_IdNo() As String
        Get
            Return m_STRP_CFC_IdNo
        End Get
        Set(ByVal value As String)
            ' Trims only non-empty input, and Nothing passes through unchanged. This setter, like
            ' STRP_CFC_Name and AssesseePlace, raises PropertyChanged on every assignment even
            ' when the value is the same, and never sets Changed.
            If Not String.IsNullOrEmpty(value) Then value = value.Trim()
            m_STRP_CFC_IdNo = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("STRP_CFC_IdNo"))
        End Set
    End Property
    Public Property STRP_CFC_Name() As String
        Get
            Return m_STRP_CFC_Name
        End Get
        Set(ByVal value As String)
            If Not String.IsNullOrEmpty(value) Then value = value.Trim()
            m_STRP_CFC_Name = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("STRP_CFC_Name"))
        End Set
    End Property
    Public Property AssesseePlace() As String
        Get
            Return m_AssesseePlace
        End Get
        Set(ByVal value As String)
            If Not String.IsNullOrEmpty(value) Then value = value.Trim()
            m_AssesseePlace = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseePlace"))
        End Set
    End Property
    Public Property AssesseeName() As String
        Get
            Return m_AssesseeName
        End Get
        Set(ByVal value As String)
            'Do not trim the Name As First four letters are required while searching
            If m_AssesseeName <> value Then
                ' VB string comparison treats Nothing and an empty string as equal, so assigning
                ' "" while the field is Nothing skips this branch. In that case the field stays
                ' Nothing and no event is raised.
                m_AssesseeName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseeName"))
            End If
        End Set
    End Property
    Public Property STCNumber() As String
        Get
            Return m_STCNumber
        End Get
        Set(ByVal value As String)
            If m_STCNumber <> value Then
                ' The same Nothing/empty equality applies here. STC number changes raise the event
                ' but do not mark the object Changed.
                m_STCNumber = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("STCNumber"))
            End If
        End Set
    End Property
    Public Property LargeTaxPayer() As Boolean
        Get
            Return m_LargeTaxPayer
        End Get
        Set(ByVal value As Boolean)
            If m_LargeTaxPayer <> value Then
                ' Only a real change both notifies and sets Changed, so re-assigning the current
                ' value does nothing. Every Boolean and enum property below follows this pattern.
                m_LargeTaxPayer = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("LargeTaxPayer"))
                Changed = True
            End If
        End Set
    End Property
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            If m_ReturnPeriod <> value Then
                m_ReturnPeriod = value
                ' ValidateReturnPeriod and ValidateFilingDate both read this field, so changing it
                ' can alter their results, but nothing here re-runs them.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
                Changed = True
            End If
        End Set
    End Property
#Region "Validate Return Period"
    ''' <summary>
    ''' Checks run in order: the Select placeholder fails first. Then the one period tied to a
    ''' single financial year fails when m_FinancialYear differs from that year's string. Example:
    ''' with the year string the constructor assigns, that period passes; with any other year it
    ''' returns the header plus the year message.
    ''' </summary>
    Public Function ValidateReturnPeriod() As String
        Try
            Dim errorsList As New List(Of clsValidateInfo)
            Dim errorValidateReturnPeriod As String = "> Innvalid Return Period. "
            If m_ReturnPeriod = enmST_Return_Period.Select Then
                errorValidateReturnPeriod &= Environment.NewLine & "  Please select a valid Return Period from the list." & Environment.NewLine
                Return errorValidateReturnPeriod
            ElseIf m_ReturnPeriod = enmST_Return_Period.July_September2012_13 AndAlso m_FinancialYear <> "2012-2013" Then
                errorValidateReturnPeriod &= Environment.NewLine & "  Return Period 'July-September(2012-13)' ONLY applicable for Financial Year '2012-2013'." & Environment.NewLine
                Return errorValidateReturnPeriod
            End If

            Return ""
        Catch ex As Exception
            ' After the message box the method returns "", the same result as a passing check; the
            ' other Validate functions behave alike on an exception.
            MessageBox.Show("ValidateReturnPeriod " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try
    End Function
#End Region


    Public Property FinancialYear() As String
        Get
            Return m_FinancialYear
        End Get
        Set(ByVal value As String)
            ' String inequality again, so switching between Nothing and "" neither notifies nor
            ' sets Changed.
            If m_FinancialYear <> value Then
                m_FinancialYear = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FinancialYear"))
                Changed = True
            End If
        End Set
    End Property

#Region "Validate Financial Year"
    ''' <summary>
    ''' Delegates the rules to clsPartA.ValidateFinancialYear, passing this object and an empty
    ''' list. When that call returns False, each clsValidateInfo left in the list adds one indented
    ''' line under the header. If it returns False with the list still empty, the result is just the
    ''' header and a newline.
    ''' </summary>
    Public Function ValidateFinancialYear() As String
        Try
            Dim errorsList As New List(Of clsValidateInfo)
            Dim errorFinancialYear As String = "> Invalid Financial Year. "
            If Not clsPartA.ValidateFinancialYear(Me, m_FinancialYear, errorsList) Then
                For Each item As clsValidateInfo In errorsList
                    errorFinancialYear &= Environment.NewLine & "  " & item.Message
                Next
                Return errorFinancialYear & Environment.NewLine
            End If
            Return ""
        Catch ex As Exception
            MessageBox.Show("ValidateFilingDate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End Try
    End Function
#End Region

    Public Property FilingDate() As Date
        Get
            Return m_FilingDate
        End Get
        Set(ByVal value As Date)
            If m_FilingDate <> value Then
                m_FilingDate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FilingDate"))
                Changed = True
            End If
        End Set
    End Property

#Region "VALIDATE FILINGDATE"
    ''' <summary>
    ''' Passes the filing date together with the current return period and financial year to
    ''' clsPartK.ValidateReturnDate. Those two fields therefore need their intended values before
    ''' this is called. Messages are collected the same way as in ValidateFinancialYear.
    ''' </summary>
    Public Function ValidateFilingDate() As String
        Try
            Dim errorsList As New List(Of clsValidateInfo)
            Dim errorValidateFilingDate As String = "> Invalid Filing date."
            If Not clsPartK.ValidateReturnDate(Me, m_FilingDate, m_ReturnPeriod, m_FinancialYear, errorsList) Then
                For Each item As clsValidateInfo In errorsList
                    errorValidateFilingDate &= Environment.NewLine & "  " & item.Message
                Next
                Return errorValidateFilingDate & Environment.NewLine
            End If
            Return ""
        Catch ex As Exception
            MessageBox.Show("ValidateFilingDate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return ""
    End Function
#End Region

#Region "ValidatePlace"
    ''' <summary>
    ''' Reads through the AssesseePlace property. VB's Trim returns an empty string for Nothing, so
    ''' a missing place fails the same way as spaces only. Example: "   " trims to length 0 and
    ''' returns the header plus the "Please fill Place." line.
    ''' </summary>
    Function ValidatePlace() As String
        Try
            Dim errorValidatePlace As String = "> Invalid Filing place."
            If String.IsNullOrEmpty(Trim(AssesseePlace)) OrElse Trim(AssesseePlace).Length = 0 Then
                errorValidatePlace &= Environment.NewLine & "  Please fill Place."
                Return errorValidatePlace & Environment.NewLine
            End If
            Return ""

        Catch ex As Exception
            MessageBox.Show("ValidatePlace " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return ""
    End Function
#End Region

#Region "ValidatSTRPCFC"
    ''' <summary>
    ''' Fails only when exactly one of the two STRP/CFC fields is filled. An empty id with a filled
    ''' name reports the missing id, and an empty name with a filled id reports the missing name.
    ''' Both empty or both filled returns "", so the pair is optional together.
    ''' </summary>
    Function ValidatSTRPCFC() As String
        Try
            Dim errorValidatSTRPCFC As String = "> Invalid STRP/CFC details."
            If (String.IsNullOrEmpty(Trim(STRP_CFC_IdNo)) OrElse Trim(STRP_CFC_IdNo).Length = 0) AndAlso (Not String.IsNullOrEmpty(Trim(m_STRP_CFC_Name)) AndAlso Trim(m_STRP_CFC_Name).Trim().Length <> 0) Then
                errorValidatSTRPCFC &= Environment.NewLine & "  Please fill Identification No. of STRP/CFC."
                Return errorValidatSTRPCFC & Environment.NewLine
            ElseIf (String.IsNullOrEmpty(Trim(m_STRP_CFC_Name)) OrElse Trim(m_STRP_CFC_Name).Trim().Length = 0) AndAlso (Not String.IsNullOrEmpty(Trim(STRP_CFC_IdNo)) AndAlso Trim(STRP_CFC_IdNo).Trim().Length <> 0) Then
                errorValidatSTRPCFC &= Environment.NewLine & "  Please fill Name of STRP/CFC."
                Return errorValidatSTRPCFC & Environment.NewLine
            End If
            Return ""
        Catch ex As Exception
            MessageBox.Show("ValidatSTRPCFC " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return ""
    End Function
#End Region

#Region "VALIDATE ASSESSEE NAME"
    ''' <summary>
    ''' The 50-character limit is measured after trimming. A 52-character value with one leading and
    ''' one trailing space passes at 50, while 51 non-blank characters fail. The stored name itself
    ''' is never trimmed.
    ''' </summary>
    Public Function ValidateAssesseeName() As String
        Try
            Dim errorValidateAssesseeName As String = "> Invalid Assessee name."
            If String.IsNullOrEmpty(Trim(AssesseeName)) OrElse Trim(AssesseeName).Length = 0 Then
                errorValidateAssesseeName &= Environment.NewLine & "  Please fill Assessee name."
                Return errorValidateAssesseeName & Environment.NewLine
            ElseIf Trim(AssesseeName).Length > 50 Then
                errorValidateAssesseeName &= Environment.NewLine & "  Assessee name length should not exceed 50 characters."
                Return errorValidateAssesseeName & Environment.NewLine
            End If

            Return ""
        Catch ex As Exception
            MessageBox.Show("ValidateAssesseeName " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return ""
    End Function
#End Region

    Public Property PaymentMode() As enmST_Remittance
        Get
            Return m_PaymentMode
        End Get
        Set(ByVal value As enmST_Remittance)
            If m_PaymentMode <> value Then
                m_PaymentMode = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PaymentMode"))
                Changed = True
            End If
        End Set
    End Property

#Region "ValidatePaymentMode"
    ''' <summary>
    ''' Rejects only the Select placeholder, so any other enmST_Remittance value passes.
    ''' </summary>
    Public Function ValidatePaymentMode() As String
        Try
            Dim errorsList As New List(Of clsValidateInfo)
            Dim errorValidatePaymentMode As String = "> Invalid Payment Mode."
            If m_PaymentMode = enmST_Remittance.Select Then
                errorValidatePaymentMode &= Environment.NewLine & "  Please select a valid Payment Mode from the list." & Environment.NewLine
                Return errorValidatePaymentMode
            End If
            Return ""
        Catch ex As Exception
            MessageBox.Show("ValidatePaymentMode " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return ""
    End Function
#End Region
#End Region

    Public Property FileName() As String
        Get
            Return m_FileName
        End Get
        Set(ByVal value As String)
            ' FileName, FileCtreated and FileModified notify listeners but never set Changed, so
            ' updating only these leaves an unchanged object reporting no change.
            If m_FileName <> value Then
                m_FileName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FileName"))
            End If
        End Set
    End Property

    Public Property FileCtreated() As Date
        Get
            Return m_FileCtreated
        End Get
        Set(ByVal value As Date)
            If m_FileCtreated <> value Then
                m_FileCtreated = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FileCtreated"))
            End If
        End Set
    End Property

    Public Property FileModified() As Date
        Get
            Return m_FileModified
        End Get
        Set(ByVal value As Date)
            If m_FileModified <> value Then
                m_FileModified = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FileModified"))
            End If
        End Set
    End Property

    Public Property ReverseCharge() As Boolean
        Get
            Return m_ReverseCharge
        End Get
        Set(ByVal value As Boolean)
            If m_ReverseCharge <> value Then
                m_ReverseCharge = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReverseCharge"))
                Changed = True
            End If
        End Set
    End Property


    Public Property Abatement() As Boolean
        Get
            Return m_Abatement
        End Get
        Set(ByVal value As Boolean)
            If m_Abatement <> value Then
                m_Abatement = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Abatement"))
                Changed = True
            End If
        End Set
    End Property

    Public Property ServiceTaxPayable() As Boolean
        Get
            Return m_ServiceTaxPayable
        End Get
        Set(ByVal value As Boolean)
            ' In every setter the event is raised before Changed = True, so a handler that throws
            ' leaves Changed unset. Only here is that exception caught and shown in a message box;
            ' in the other setters it propagates to the caller.
            Try
                If m_ServiceTaxPayable <> value Then
                    m_ServiceTaxPayable = value
                    RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceTaxPayable"))
                    Changed = True
                End If
            Catch ex As Exception
                MessageBox.Show("Ret Prop ServiceTaxPayable " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End Set
    End Property

    Public Property EduCessPayable() As Boolean
        Get
            Return m_EduCessPayable
        End Get
        Set(ByVal value As Boolean)
            If m_EduCessPayable <> value Then
                m_EduCessPayable = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("EduCessPayable"))
                Changed = True
            End If
        End Set
    End Property


    Public Property SHECPayable() As Boolean
        Get
            Return m_SHECPayable
        End Get
        Set(ByVal value As Boolean)
            If m_SHECPayable <> value Then
                m_SHECPayable = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SHECPayable"))
                Changed = True
            End If
        End Set
    End Property

    Public Property SBCessPayable() As Boolean
        Get
            Return m_SBCessPayable
        End Get
        Set(ByVal value As Boolean)
            If m_SBCessPayable <> value Then
                m_SBCessPayable = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SBCessPayable"))
                Changed = True
            End If
        End Set
    End Property

    Public Property KrishiKalyanPayable() As Boolean
        Get
            Return m_KrishiKalyanPayable
        End Get
        Set(ByVal value As Boolean)
            If m_KrishiKalyanPayable <> value Then
                m_KrishiKalyanPayable = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("KrishiKalyanPayable"))
                Changed = True
            End If
        End Set
    End Property

    Public Property AddAdvaloremPercentToReverseCharge() As Boolean
        Get
            Return m_AddAdvaloremPercentToReverseCharge
        End Get
        Set(ByVal value As Boolean)
            If m_AddAdvaloremPercentToReverseCharge <> value Then
                m_AddAdvaloremPercentToReverseCharge = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AddAdvaloremPercentToReverseCharge"))
                Changed = True
            End If
        End Set
    End Property


    ''' <summary>
    ''' D1Row through F1Row are Boolean switches tracked by Changed; the constructor turns all five
    ''' on.
    ''' </summary>
    Public Property D1Row() As Boolean
        Get
            Return m_D1Row
        End Get
        Set(ByVal value As Boolean)
            If m_D1Row <> value Then
                m_D1Row = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1Row"))
                Changed = True
            End If
        End Set
    End Property

    Public Property DA1Row() As Boolean
        Get
            Return m_DA1Row
        End Get
        Set(ByVal value As Boolean)
            If m_DA1Row <> value Then
                m_DA1Row = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1Row"))
                Changed = True
            End If
        End Set
    End Property

    Public Property DB1Row() As Boolean
        Get
            Return m_DB1Row
        End Get
        Set(ByVal value As Boolean)
            If m_DB1Row <> value Then
                m_DB1Row = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1Row"))
                Changed = True
            End If
        End Set
    End Property

    Public Property E1Row() As Boolean
        Get
            Return m_E1Row
        End Get
        Set(ByVal value As Boolean)
            If m_E1Row <> value Then
                m_E1Row = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("E1Row"))
                Changed = True
            End If
        End Set
    End Property

    Public Property F1Row() As Boolean
        Get
            Return m_F1Row
        End Get
        Set(ByVal value As Boolean)
            If m_F1Row <> value Then
                m_F1Row = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F1Row"))
                Changed = True
            End If
        End Set
    End Property


#End Region

#Region "NEW SET COPY"
    ''' <summary>
    ''' Assigns defaults through the setters, so events fire and Changed becomes True along the way
    ''' before ResetChanges clears it. SBCessPayable and KrishiKalyanPayable are not assigned here
    ''' and keep their default of False.
    ''' </summary>
    Public Sub New()
        Try
            ' m_AssesseeName starts as Nothing, and Nothing equals "" in VB comparison, so this
            ' line leaves the field Nothing; the same holds for STCNumber and FileName. The
            ' STRP/CFC and place setters below have no comparison and do store "".
            AssesseeName = ""
            STCNumber = ""
            LargeTaxPayer = True
            ReturnPeriod = enmST_Return_Period.Select
            FinancialYear = "2012-2013"
            ' Now includes the time of day, and FilingDate, FileCtreated and FileModified each
            ' take a separate reading of Now.
            FilingDate = Now
            PaymentMode = enmST_Remittance.Select

            STRP_CFC_IdNo = ""
            STRP_CFC_Name = ""
            AssesseePlace = ""

            ReverseCharge = True
            Abatement = True
            ServiceTaxPayable = True
            EduCessPayable = True
            SHECPayable = True
            AddAdvaloremPercentToReverseCharge = True

            D1Row = True
            DA1Row = True
            DB1Row = True
            E1Row = True
            F1Row = True

            FileName = ""
            FileCtreated = Now
            FileModified = Now
            ResetChanges()
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace; otherwise only the
            ' exception text is shown. In both cases the constructor returns normally with
            ' whatever defaults were set before the failure, and ResetChanges is skipped, so
            ' Changed may be left True.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "clsReturnProperty.New() ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("New Return Property " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Starts from a freshly constructed object and then assigns each property through its setter,
    ''' so trimming and comparisons apply. No handlers are attached to the new object yet, so the
    ''' raised events reach no one. Changed ends True on the copy whenever a tracked value differs
    ''' from the constructor default: for example, a source with ReverseCharge False flips the
    ''' copy's True to False and marks it changed. The source's own Changed flag is not copied.
    ''' </summary>
    Public Function Copy() As clsReturnProperty
        Dim obj As New clsReturnProperty()
        With obj
            .AssesseeName = Me.AssesseeName
            .STCNumber = Me.STCNumber
            .LargeTaxPayer = Me.LargeTaxPayer
            .ReturnPeriod = Me.ReturnPeriod
            .FinancialYear = Me.FinancialYear
            .FilingDate = Me.FilingDate
            .PaymentMode = Me.PaymentMode

            .STRP_CFC_IdNo = Me.STRP_CFC_IdNo
            .STRP_CFC_Name = Me.STRP_CFC_Name
            .AssesseePlace = Me.AssesseePlace

            .ReverseCharge = Me.ReverseCharge
            .Abatement = Me.Abatement
            .ServiceTaxPayable = Me.ServiceTaxPayable
            .EduCessPayable = Me.EduCessPayable
            .SHECPayable = Me.SHECPayable
            .SBCessPayable = Me.SBCessPayable
            .KrishiKalyanPayable = Me.KrishiKalyanPayable
            .AddAdvaloremPercentToReverseCharge = Me.AddAdvaloremPercentToReverseCharge

            .D1Row = Me.D1Row
            .DA1Row = Me.DA1Row
            .DB1Row = Me.DB1Row
            .E1Row = Me.E1Row
            .F1Row = Me.F1Row

            .FileName = Me.FileName
            .FileCtreated = Me.FileCtreated
            .FileModified = Me.FileModified
        End With
        Return obj
    End Function

    ''' <summary>
    ''' Writes the backing fields directly, so no trimming happens, no PropertyChanged events fire,
    ''' and Changed is left as it was. Listeners bound to this object are therefore not notified.
    ''' Returns False and leaves this object untouched when obj is Nothing.
    ''' </summary>
    Public Function Accept(ByVal obj As clsReturnProperty) As Boolean
        If obj IsNot Nothing Then
            With Me
                .m_AssesseeName = obj.AssesseeName
                .m_STCNumber = obj.STCNumber
                .m_LargeTaxPayer = obj.LargeTaxPayer
                .m_ReturnPeriod = obj.ReturnPeriod
                .m_FinancialYear = obj.FinancialYear
                .m_FilingDate = obj.FilingDate
                .m_PaymentMode = obj.PaymentMode

                .m_STRP_CFC_IdNo = obj.STRP_CFC_IdNo
                .m_STRP_CFC_Name = obj.STRP_CFC_Name
                .m_AssesseePlace = obj.AssesseePlace

                .m_ReverseCharge = obj.ReverseCharge
                .m_Abatement = obj.Abatement
                .m_ServiceTaxPayable = obj.ServiceTaxPayable
                .m_EduCessPayable = obj.EduCessPayable
                .m_SHECPayable = obj.SHECPayable
                .m_SBCessPayable = obj.SBCessPayable
                .m_KrishiKalyanPayable = obj.KrishiKalyanPayable
                .m_AddAdvaloremPercentToReverseCharge = obj.AddAdvaloremPercentToReverseCharge

                .m_D1Row = obj.D1Row
                .m_DA1Row = obj.DA1Row
                .m_DB1Row = obj.DB1Row
                .m_E1Row = obj.E1Row
                .m_F1Row = obj.F1Row

                .m_FileName = obj.FileName
                .m_FileCtreated = obj.FileCtreated
                .m_FileModified = obj.FileModified

            End With
            Return True
        End If
        Return False
    End Function

#End Region

    ''' <summary>
    ''' The INotifyPropertyChanged event. RaiseEvent with no subscribers does nothing, so the
    ''' setters also work on an instance no listener has subscribed to.
    ''' </summary>
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
