' Provides a data-entry form for adding, viewing, editing and deleting assessee register records
' and their address rows through the clsRegister object passed to the constructor. Toolbar buttons
' drive a small state machine: each button calls setButtonsPanel with a ButtonsState, which
' enables the buttons for that state, locks or unlocks the fields and, for reset, save and delete,
' refills the register dataset. Field validators set ErrorProvider icons on focus change, and
' ValidateEntries runs them all before a save; the GAR 7 checkbox decides whether the address and
' office fields are shown and required. The login name and password are stored together as an
' encrypted XML key-value table. Each successful save or delete rebinds the search form's source
' and writes a backup of the register dataset.
Imports System.Text.RegularExpressions
Partial Public Class frmClients

    ''' <summary>
    ''' Save Register object with received pointer.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AssesseeRegister As clsRegister

    ''' <summary>
    ''' Search form instance
    ''' </summary>
    ''' <remarks></remarks>
    Dim SerachForm As New frmSearch

    ''' <summary>
    ''' A variable to save forms button status and we can take actions according to this property.
    ''' </summary>
    ''' <remarks></remarks>
    Dim FormButtonsPanelState As ButtonsState

    ''' <summary>
    ''' Property m_FormID contaiins currently loaded record ID
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_FormID As String

    ''' <summary>
    ''' This object is to encrypt and decrypt strings
    ''' </summary>
    ''' <remarks></remarks>
    Dim StrEncryptor As New clsStringCryptor

    ''' <summary>
    ''' This global flag saves confirmation of form close
    ''' </summary>
    ''' <remarks></remarks>
    Dim mCloseCinfirmed As Boolean

    'regEx replacer -name suggestion
    Dim rgxReplacer As New Regex("[^A-Z]")

    ''' <summary>
    ''' Listing posible states of the form's buttons.
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ButtonsState
        ''' <summary>
        ''' OnReset and OnDelete clear the form and leave only New, Search and Close usable. OnSave
        ''' and OnSearch show a locked record that can be edited. OnNew and OnEdit unlock the
        ''' fields. The current value is kept in FormButtonsPanelState, which the name-change
        ''' handler reads.
        ''' </summary>
        OnReset
        OnEdit
        OnNew
        OnSave
        OnSearch
        OnDelete
    End Enum

    ''' <summary>
    ''' Creates the form for the given assessee register.
    ''' </summary>
    ''' <param name="AssesseeReg"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal AssesseeReg As clsRegister)
        InitializeComponent()
        ' The register must be stored before the form loads, since Load, the validators and every
        ' toolbar action read AssesseeRegister.
        AssesseeRegister = AssesseeReg
        ' Runs after InitializeComponent so the GAR 7 labels and boxes already exist; it applies
        ' the checkbox's designer state to their visibility before the form is first shown.
        Gar7DataEntryState()
    End Sub

    ''' <summary>
    ''' Save more time to load search source only when requied
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetSearchSource()
        Try
            With SerachForm
                ' ToTable("", False, ...) copies every row of the default view (False keeps
                ' duplicate rows) but only the eight listed columns, so the search grid always
                ' gets the same column set. The copy is bound to the single reused search form, so
                ' it has to be rebuilt after every save or delete before a search can see the
                ' change.
                .BindSource.DataSource = AssesseeRegister.SearchDataSet.Tables("Tbl_Register").DefaultView.ToTable("", False, "ID", "Code", "AssesseeName", "STCNo", "PremisesCode", "Constitution", "Created", "Modified")
            End With
            ' Sets the parent window's register-changed flag every time the source is rebuilt,
            ' including the first build during Load.
            frmParentMDI.IsAssesseeRegisterChanged = True
        Catch ex As Exception
            ' A missing table or column is only reported here; the previous binding of the search
            ' form stays in place.
            MessageBox.Show("ResetSearchSource " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' All load time checkings which is not possible within designer codes.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmClients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Make sure form loaded at top-left corner always
        Me.Location = My.Computer.Screen.WorkingArea.Location
        ' Together with the location above, this makes the form cover the screen's working area,
        ' which excludes the taskbar.
        Me.Size = My.Computer.Screen.WorkingArea.Size

        With cmbConstitution
            ' DropDownList limits the combo to the listed items; each item's DisplayItem is shown
            ' and its ValueItem is the value.
            .DropDownStyle = ComboBoxStyle.DropDownList
            .DisplayMember = "DisplayItem"
            .ValueMember = "ValueItem"
            .DataSource = clsReturn.V6ConstitutionList
        End With

        ' The combo is bound above before this reset on purpose: OnReset calls ResetValues, which
        ' sets cmbConstitution.SelectedIndex to 0, and that throws on a combo with no items.
        ResetSearchSource()

        'Set form properties
        setButtonsPanel(ButtonsState.OnReset)

        'Set the default value of close confirmation flag.
        mCloseCinfirmed = False
    End Sub

#Region "Although We have ValidateEntry function, we better use individual entry validations"

    ''' <summary>
    ''' Checks the entered name using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsNameValid() As Boolean
        ' Each validator follows one pattern. Str1 starts empty, any clsEntryValidator check that
        ' returns True jumps to the exit label with whatever text it left in Str1, and only
        ' falling through every check clears Str1 and sets the result to True. The exit always
        ' calls SetError, so an empty Str1 removes the icon and any other text shows it.
        Dim Str1 As String
        Str1 = String.Empty
        IsNameValid = False

        'IsNullOrEmpty
        'msg has to be undestand by the user so use a meaning full text name
        If clsEntryValidator.IsNullOrEmpty(txtAssesseeName.Text, "Assessee name", Str1) Then
            GoTo IsNameValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtAssesseeName.Text.Trim, "Assessee name", Str1) Then
            GoTo IsNameValidExit
        End If

        'exceedCharacterLength
        If clsEntryValidator.exceedCharacterLength(txtAssesseeName.Text.Trim, 60, "Assessee name", Str1) Then
            GoTo IsNameValidExit
        End If

        Str1 = String.Empty
        IsNameValid = True

IsNameValidExit:
        ErrorProviderAssesseeName.SetError(txtAssesseeName, Str1)
        Return IsNameValid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsSTCValid() As Boolean
        ' Checks run in this order: length of the trimmed text, the pattern, then uniqueness for
        ' unsaved records. The first failing check decides the message.
        Dim Str1 As String
        Str1 = String.Empty
        IsSTCValid = False

        'haveCharacterLength
        If clsEntryValidator.haveCharacterLength(txtSTCNo.Text.Trim, 15, "STC Number", Str1) Then
            ' When the length check trips, a three-line hint about the expected layout is appended
            ' to the message the check left in Str1.
            Str1 &= String.Format("{0} First 10 characters from PAN,{0} next 2 characters should be in ST, SD or SE,{0} last three digits are running serial number.", Environment.NewLine)
            GoTo IsSTCValidExit
        End If

        'IsletterOrNumerical
        If Not clsEntryValidator.RegularExpMatched(txtSTCNo.Text, "[A-Z]{5}[0-9]{4}[A-Z](ST|SD)[0-9, A-Z]{3}", RegexOptions.None, "STC Number is not valid. Registration number must have 15 characters. First 10 characters from PAN, next 2 characters should be in ST, SD or SE, last three digits are running serial number.", Str1) Then
            GoTo IsSTCValidExit
        End If

        'Check Duplicate SAC
        'If Form is under editing, FormID is loaded in to the variable
        If (FormID.Trim.Length = 0) AndAlso AssesseeRegister.getRowCount(String.Format("SELECT COUNT(*) FROM Tbl_Register WHERE (STCNo = N'{0}');", txtSTCNo.Text.Trim.Replace("'", "''"))) > 0 Then
            Str1 = "STC Number already exists !"
            GoTo IsSTCValidExit
        End If

        Str1 = String.Empty
        IsSTCValid = True

IsSTCValidExit:
        ErrorProviderSTCNo.SetError(txtSTCNo, Str1)
        Return IsSTCValid
    End Function
    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsUsnmPwdValid() As Boolean
        ' Str1 holds the username error and Str2 the error shared by both password boxes. Keeping
        ' them separate lets each message land on its own box.
        Dim Str1, Str2 As String
        Str1 = String.Empty
        Str2 = String.Empty
        IsUsnmPwdValid = False
        '1 Both username and password or blank
        If txtACESUname.Text.Trim.Equals(String.Empty) Then
            If txtACESPw.Text.Trim.Equals(String.Empty) AndAlso txtACESPwRetype.Text.Trim.Equals(String.Empty) Then
                Str1 = ""
            Else
                Str1 = "Please type valid username as you have entered password." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
            End If
        Else
            '2 >=6 <= 12 char
            '3 Aplhabets must be in small
            '4 Username first character should be alphabet
            '5 Spaces not allowed, (Checks leading and following blanks)
            If Not (txtACESUname.Text.Length >= 6 AndAlso txtACESUname.Text.Length <= 12) Then
                Str1 = "Username should be 6-12 characters long." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
            ElseIf Not txtACESUname.Text = txtACESUname.Text.ToLower Then
                Str1 = "Username aplhabets should be in small." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
            ElseIf txtACESUname.Text.StartsWith("_") Then
                Str1 = "Username first character should be alphabet." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
            ElseIf txtACESUname.Text.Contains(" ") Then
                Str1 = "Username field should not contain spaces." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
            Else
                '1 Both username and password or blank
                If txtACESPw.Text.Trim.Equals(String.Empty) AndAlso txtACESPwRetype.Text.Trim.Equals(String.Empty) Then
                    Str2 = "Please type valid password as you have entered username." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
                Else
                    '6. Spaces not allowed
                    If txtACESPw.Text.Contains(" ") Then
                        Str2 = "Password field should not contain spaces." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "

                    ElseIf txtACESPw.Text.Length < 6 Then
                        Str2 = "Password should be 6 characters." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "

                    ElseIf Not txtACESPw.Text.Equals(txtACESPwRetype.Text) Then
                        Str2 = "Both Passwords don't match." & Environment.NewLine & " Note: If you do not want to save username and password, clear username and both password fields. "
                    Else
                        Str1 = ""
                        Str2 = ""
                    End If
                End If
            End If
        End If

        ErrorProviderUNPWD.SetError(txtACESUname, Str1)
        ErrorProviderUNPWD.SetError(txtACESPw, Str2)
        ErrorProviderUNPWD.SetError(txtACESPwRetype, Str2)
        ' The result is True only when both messages are empty; a message on either the username
        ' or the password boxes makes it False.
        IsUsnmPwdValid = Trim(Str1 & Str2) = String.Empty
        Return IsUsnmPwdValid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPremisesValid() As Boolean
        ' The premises code has no rules. This always returns True and clears any icon on
        ' txtPremisesCode. ValidateEntries does not call it, and the premises Validating and
        ' Validated handlers are empty.
        Dim Str1 As String
        Str1 = String.Empty
        IsPremisesValid = False

        Str1 = String.Empty
        IsPremisesValid = True

        ErrorProviderPremisesCode.SetError(txtPremisesCode, Str1)
        Return IsPremisesValid

    End Function

    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsConstitutionValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsConstitutionValid = False

        ' The only rejected value is the text Please Select; any other item from the list passes.
        If cmbConstitution.Text = "Please Select" Then
            Str1 = "Please select a assessee constitution value from the list."
        Else
            Str1 = String.Empty
            IsConstitutionValid = True
        End If

        ErrorProviderConstitution.SetError(cmbConstitution, Str1)
        Return IsConstitutionValid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsAddressValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsAddressValid = False

        'Address is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsAddressValid = True
            GoTo IsAddressValidExit
        End If

        '1 IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtAddress1.Text, "Address", Str1) Then
            GoTo IsAddressValidExit
        End If

        '2 IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtAddress1.Text.Trim, "Address", Str1) Then
            GoTo IsAddressValidExit
        End If

        '4 exceedCharacterLength
        If clsEntryValidator.exceedCharacterLength(txtAddress1.Text.Trim, 24, "Address", Str1) Then
            GoTo IsAddressValidExit
        End If

        Str1 = String.Empty
        IsAddressValid = True

IsAddressValidExit:
        ErrorProviderAddress.SetError(txtAddress1, Str1)
        Return IsAddressValid
    End Function

    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsAddress2Valid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsAddress2Valid = False

        'Address is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsAddress2Valid = True
            GoTo IsAddress2ValidExit
        End If

        'IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtAddress2.Text, "Address", Str1) Then
            GoTo IsAddress2ValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtAddress2.Text.Trim, "Address", Str1) Then
            GoTo IsAddress2ValidExit
        End If

        'exceedCharacterLength
        If clsEntryValidator.exceedCharacterLength(txtAddress2.Text.Trim, 24, "Address", Str1) Then
            GoTo IsAddress2ValidExit
        End If

        Str1 = String.Empty
        IsAddress2Valid = True

IsAddress2ValidExit:
        ErrorProviderAddress.SetError(txtAddress2, Str1)
        Return IsAddress2Valid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPhoneValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsPhoneValid = False

        'Phone is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsPhoneValid = True
            GoTo IsPhoneValidExit
        End If

        'IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtPhone.Text, "Phone", Str1) Then
            GoTo IsPhoneValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtPhone.Text.Trim, "Phone", Str1) Then
            GoTo IsPhoneValidExit
        End If

        'IsNumerical
        If clsEntryValidator.IsNumerical(txtPhone.Text.Trim, "Phone", Str1) Then
            GoTo IsPhoneValidExit
        End If

        'haveCharacterLength
        If clsEntryValidator.haveCharacterLength(txtPhone.Text.Trim, 10, "Phone", Str1) Then
            GoTo IsPhoneValidExit
        End If

        Str1 = String.Empty
        IsPhoneValid = True

IsPhoneValidExit:
        ErrorProviderPhone.SetError(txtPhone, Str1)
        Return IsPhoneValid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPINValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsPINValid = False

        'PIN is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsPINValid = True
            GoTo IsPINValidExit
        End If

        'IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtPIN.Text, "PIN", Str1) Then
            GoTo IsPINValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtPIN.Text.Trim, "PIN", Str1) Then
            GoTo IsPINValidExit
        End If

        'IsNumerical
        If clsEntryValidator.IsNumerical(txtPIN.Text.Trim, "PIN", Str1) Then
            GoTo IsPINValidExit
        End If

        'minimumCharacterLength
        If clsEntryValidator.minimumCharacterLength(txtPIN.Text.Trim, 1, "PIN", Str1) Then
            GoTo IsPINValidExit
        End If

        'exceedCharacterLength
        If clsEntryValidator.exceedCharacterLength(txtPIN.Text.Trim, 6, "PIN", Str1) Then
            GoTo IsPINValidExit
        End If

        Str1 = String.Empty
        IsPINValid = True

IsPINValidExit:
        ErrorProviderPIN.SetError(txtPIN, Str1)
        Return IsPINValid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCommissionerateNameValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsCommissionerateNameValid = False

        'Commissionerate name is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsCommissionerateNameValid = True
            GoTo IsCommissionerateNameValidExit
        End If

        'IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtCommName.Text, "Commissionerate Name", Str1) Then
            GoTo IsCommissionerateNameValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtCommName.Text.Trim, "Commissionerate Name", Str1) Then
            GoTo IsCommissionerateNameValidExit
        End If

        Str1 = String.Empty
        IsCommissionerateNameValid = True

IsCommissionerateNameValidExit:
        ErrorProviderCommName.SetError(txtCommName, Str1)
        Return IsCommissionerateNameValid
    End Function


    ''' <summary>
    ''' Commissionerate code is not validated.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCommissionerateValid() As Boolean
        ' No icon is ever set on txtCommissionerateCode, so that box never shows an error.
        Return True
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsDivisionValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsDivisionValid = False

        'Division is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsDivisionValid = True
            GoTo IsDivisionValidExit
        End If

        'IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtDivision.Text, "Division Code", Str1) Then
            GoTo IsDivisionValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtDivision.Text.Trim, "Division Code", Str1) Then
            GoTo IsDivisionValidExit
        End If

        'IsNumerical
        If clsEntryValidator.IsNumerical(txtDivision.Text.Trim, "Division Code", Str1) Then
            GoTo IsDivisionValidExit
        End If

        'haveCharacterLength
        If clsEntryValidator.haveCharacterLength(txtDivision.Text.Trim, 2, "Division Code", Str1) Then
            GoTo IsDivisionValidExit
        End If

        Str1 = String.Empty
        IsDivisionValid = True

IsDivisionValidExit:
        ErrorProviderDivis.SetError(txtDivision, Str1)
        Return IsDivisionValid
    End Function


    ''' <summary>
    ''' Checks the entered  using clsEntryValidator class functions.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsRangeValid() As Boolean
        Dim Str1 As String
        Str1 = String.Empty
        IsRangeValid = False

        'Range is checked only when GAR 7 challan is required
        If Not chkGAR7Required.Checked Then
            Str1 = String.Empty
            IsRangeValid = True
            GoTo IsRangeValidExit
        End If

        'IsNullOrEmpty
        If clsEntryValidator.IsNullOrEmpty(txtRange.Text, "Range Code", Str1) Then
            GoTo IsRangeValidExit
        End If

        'IsNullOrWhiteSpace
        If clsEntryValidator.IsNullOrWhiteSpace(txtRange.Text.Trim, "Range Code", Str1) Then
            GoTo IsRangeValidExit
        End If

        'IsNumerical
        If clsEntryValidator.IsNumerical(txtRange.Text.Trim, "Range Code", Str1) Then
            GoTo IsRangeValidExit
        End If

        'haveCharacterLength
        If clsEntryValidator.haveCharacterLength(txtRange.Text.Trim, 2, "Range Code", Str1) Then
            GoTo IsRangeValidExit
        End If

        Str1 = String.Empty
        IsRangeValid = True

IsRangeValidExit:
        ErrorProviderRange.SetError(txtRange, Str1)
        Return IsRangeValid
    End Function

    ''' <summary>
    ''' Each field runs its validator on both Validating and Validated. Neither handler sets
    ''' e.Cancel, so a bad entry shows an icon but never keeps focus in the box.
    ''' </summary>
    Private Sub txtAssesseeName_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAssesseeName.Validating
        IsNameValid()
    End Sub

    Private Sub txtAssesseeName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAssesseeName.Validated
        IsNameValid()
    End Sub

    Private Sub txtSTCNo_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSTCNo.Validating
        IsSTCValid()
    End Sub

    Private Sub txtSTCNo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTCNo.Validated
        IsSTCValid()
    End Sub

    ''' <summary>
    ''' These handlers are empty, which matches IsPremisesValid having no rules.
    ''' </summary>
    Private Sub txtPremisesCode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPremisesCode.Validating
    End Sub

    Private Sub txtPremisesCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPremisesCode.Validated
    End Sub

    Private Sub cmbConstitution_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbConstitution.Validating
        IsConstitutionValid()
    End Sub

    Private Sub cmbConstitution_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbConstitution.Validated
        IsConstitutionValid()
    End Sub

    Private Sub txtAddress1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAddress1.Validating
        IsAddressValid()
    End Sub

    Private Sub txtAddress1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress1.Validated
        IsAddressValid()
    End Sub

    Private Sub txtAddress2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAddress2.Validating
        IsAddress2Valid()
    End Sub

    Private Sub txtAddress2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress2.Validated
        IsAddress2Valid()
    End Sub

    Private Sub txtPhone_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPhone.Validating
        IsPhoneValid()
    End Sub

    Private Sub txtPhone_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhone.Validated
        IsPhoneValid()
    End Sub

    Private Sub txtPIN_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPIN.Validating
        IsPINValid()
    End Sub

    Private Sub txtPIN_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPIN.Validated
        IsPINValid()
    End Sub
    Private Sub txtCommName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCommName.Validated
        IsCommissionerateNameValid()
    End Sub

    Private Sub txtCommName_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCommName.Validating
        IsCommissionerateNameValid()
    End Sub
    ''' <summary>
    ''' Both events call a function that always returns True, so leaving the commissionerate code
    ''' box has no visible effect.
    ''' </summary>
    Private Sub txtCommissionerate_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCommissionerateCode.Validating
        IsCommissionerateValid()
    End Sub

    Private Sub txtCommissionerate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCommissionerateCode.Validated
        IsCommissionerateValid()
    End Sub

    Private Sub txtDivision_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDivision.Validating
        IsDivisionValid()
    End Sub

    Private Sub txtDivision_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDivision.Validated
        IsDivisionValid()
    End Sub

    Private Sub txtRange_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRange.Validating
        IsRangeValid()
    End Sub

    Private Sub txtRange_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRange.Validated
        IsRangeValid()
    End Sub

#End Region

    ''' <summary>
    ''' One handler serves all three login boxes because their rules depend on each other. Leaving
    ''' any one of them re-checks and resets the icons on all three.
    ''' </summary>
    Private Sub txtACESUname_Validated(sender As Object, e As EventArgs) Handles txtACESUname.Validated, txtACESPw.Validated, txtACESPwRetype.Validated
        IsUsnmPwdValid()
    End Sub

    Private Sub txtACESUname_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtACESUname.Validating, txtACESPw.Validating, txtACESPwRetype.Validating
        IsUsnmPwdValid()
    End Sub

    ''' <summary>
    ''' An empty FormID means the form holds an unsaved new record, and ResetValues clears it to
    ''' that state. SetValues and a successful save set it to the record's code. IsSTCValid,
    ''' SaveToDb, SaveAddressToDb and the delete handler all read it.
    ''' </summary>
    Public Property FormID As String
        Get
            Return m_FormID
        End Get
        Set(ByVal value As String)
            m_FormID = value
        End Set
    End Property

    ''' <summary>
    ''' Validate all entry fields by calling validate function of each control
    ''' </summary>
    ''' <param name="ShowFailMsgBox">If this parameter is true, this function will allow to show failed entries using a MessageBox</param>
    ''' <returns>Return true when no validation error found</returns>
    ''' <remarks></remarks>
    Private Function ValidateEntries(Optional ByVal ShowFailMsgBox As Boolean = True) As Boolean
        ' Uses And rather than AndAlso, so every validator runs and each field's icon is set or
        ' cleared even after an earlier failure; with AndAlso, fields after the first error would
        ' keep stale icons. IsPremisesValid is not part of the chain.
        ValidateEntries = (IsNameValid() And IsSTCValid() And IsConstitutionValid() And _
        IsUsnmPwdValid() And IsAddressValid() _
        And IsAddress2Valid() And IsPhoneValid() And IsPINValid() And IsCommissionerateNameValid() _
        And IsCommissionerateValid() And IsDivisionValid() And IsRangeValid())

        ' Passing False skips the message box, which lets setButtonsPanel refresh the icons
        ' silently after New and Search.
        If ShowFailMsgBox Then
            If Not ValidateEntries Then
                MessageBox.Show("Form contains errors ! " & Environment.NewLine & "Place mouse pointer over small red icon to view details.", "Invalid entries")
            End If
        End If
    End Function

    ''' <summary>
    ''' Reset values on data flields to default values or empty
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetValues()
        ' Clearing FormID marks the form as holding no saved record, which switches on the STC
        ' duplicate check.
        FormID = String.Empty
        txtClientCode.Clear()
        txtAssesseeName.Clear()
        txtACESUname.Clear()
        txtACESPw.Clear()
        txtACESPwRetype.Clear()
        txtSTCNo.Clear()
        txtPremisesCode.Clear()
        ' Index 0 requires the combo to be bound already; Load binds it before the first reset.
        cmbConstitution.SelectedIndex = 0
        txtAddress1.Clear()
        txtAddress2.Clear()
        txtPhone.Clear()
        txtPIN.Clear()
        txtCommName.Clear()
        txtCommissionerateCode.Clear()
        txtDivision.Clear()
        txtRange.Clear()
        ' Unchecking fires CheckedChanged, which hides the address and office fields again.
        chkGAR7Required.Checked = False
    End Sub

    ''' <summary>
    ''' Enables or disables the data entry fields. Value True disables them.
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Private Sub DoReadOnly(Value As Boolean)

        ' Uses Enabled rather than ReadOnly. Reset, Close, FormClosing and the name-change handler
        ' read txtAssesseeName.Enabled to tell whether the form is editable, so that box must stay
        ' in step with the others.
        txtClientCode.Enabled = Not Value
        txtAssesseeName.Enabled = Not Value
        txtSTCNo.Enabled = Not Value
        txtACESUname.Enabled = Not Value
        txtACESPw.Enabled = Not Value
        txtACESPwRetype.Enabled = Not Value
        txtPremisesCode.Enabled = Not Value
        cmbConstitution.Enabled = Not Value

        txtAddress1.Enabled = Not Value
        txtAddress2.Enabled = Not Value
        txtPhone.Enabled = Not Value
        txtPIN.Enabled = Not Value
        txtCommName.Enabled = Not Value
        txtCommissionerateCode.Enabled = Not Value
        txtDivision.Enabled = Not Value
        txtRange.Enabled = Not Value

        chkGAR7Required.Enabled = Not Value
    End Sub

    ''' <summary>
    ''' Sets textbox for Assessee Code (id) with generated id and makes it read only if returned has a length
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setAssesseeCode(InSixCharLength As Boolean)
        ' An empty code from the register leaves the box writable so a code can be typed; any
        ' non-empty code locks it. Whether the box can receive focus at all still follows
        ' DoReadOnly.
        txtClientCode.Text = AssesseeRegister.GetAssesseeCode(InSixCharLength)
        txtClientCode.ReadOnly = Not (txtClientCode.Text.Trim.Length = 0)
    End Sub

    ''' <summary>
    ''' Sets buttons according to new state and accordingly enbale or disable the buttons.
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Private Sub setButtonsPanel(ByVal value As ButtonsState)
        Select Case value

            Case ButtonsState.OnReset
                NewToolStripButton.Enabled = True
                EditToolStripButton.Enabled = False
                SaveToolStripButton.Enabled = False
                SearchToolStripButton.Enabled = True
                DeleteToolStripButton.Enabled = False
                ResetToolStripButton.Enabled = False
                CloseToolStripButton.Enabled = True
                ' The dataset is refilled before the form is cleared, so a later search sees the
                ' database's current rows.
                AssesseeRegister.ReFillDataset()
                ResetValues()
                DoReadOnly(True)
                FormButtonsPanelState = ButtonsState.OnReset
            Case ButtonsState.OnNew
                NewToolStripButton.Enabled = False
                EditToolStripButton.Enabled = False
                SaveToolStripButton.Enabled = True
                SearchToolStripButton.Enabled = True
                DeleteToolStripButton.Enabled = False
                ResetToolStripButton.Enabled = True
                CloseToolStripButton.Enabled = True
                ' The state becomes OnNew only after ResetValues has cleared the name, and the
                ' name-change handler also needs more than one character. Clearing the name here
                ' therefore never rewrites the code.
                ResetValues()
                DoReadOnly(False)
                FormButtonsPanelState = ButtonsState.OnNew
                ' Silent validation flags empty required fields, such as the name box, before the
                ' user has typed anything.
                ValidateEntries(False)
                setAssesseeCode(True)
                txtAssesseeName.Focus()
            ' Edit keeps the loaded values and FormID, so IsSTCValid skips the duplicate lookup.
            ' Search is disabled so that another record cannot be loaded in the middle of an edit.
            Case ButtonsState.OnEdit
                NewToolStripButton.Enabled = False
                EditToolStripButton.Enabled = False
                SaveToolStripButton.Enabled = True
                SearchToolStripButton.Enabled = False
                DeleteToolStripButton.Enabled = True
                ResetToolStripButton.Enabled = True
                CloseToolStripButton.Enabled = True
                'Set readonly
                DoReadOnly(False)
                SaveToolStripButton.Select()
                'Set form status
                FormButtonsPanelState = ButtonsState.OnEdit
            Case ButtonsState.OnSave
                NewToolStripButton.Enabled = True
                EditToolStripButton.Enabled = True
                SaveToolStripButton.Enabled = False
                SearchToolStripButton.Enabled = True
                DeleteToolStripButton.Enabled = False
                ResetToolStripButton.Enabled = True
                CloseToolStripButton.Enabled = True
                'AssesseeRegister data set must be refresh with curernt changes
                FormID = txtClientCode.Text.Trim
                AssesseeRegister.ReFillDataset()
                DoReadOnly(True)
                'New form status
                FormButtonsPanelState = ButtonsState.OnSave
            Case ButtonsState.OnSearch
                NewToolStripButton.Enabled = True
                EditToolStripButton.Enabled = True
                SaveToolStripButton.Enabled = False
                SearchToolStripButton.Enabled = True
                DeleteToolStripButton.Enabled = True
                ResetToolStripButton.Enabled = True
                CloseToolStripButton.Enabled = True
                ' Keeps the values SetValues loaded but locks them; Edit and Delete become
                ' available for that record.
                DoReadOnly(True)
                'Set form status
                FormButtonsPanelState = ButtonsState.OnSearch
                'Validate Entries to remove any unwanted Exclamation mark
                ValidateEntries(False)

            Case ButtonsState.OnDelete
                NewToolStripButton.Enabled = True
                EditToolStripButton.Enabled = False
                SaveToolStripButton.Enabled = False
                SearchToolStripButton.Enabled = True
                DeleteToolStripButton.Enabled = False
                ResetToolStripButton.Enabled = False
                CloseToolStripButton.Enabled = True
                ' Clears the form the same way as OnReset, but Reset stays disabled because there
                ' is nothing left to reset.
                AssesseeRegister.ReFillDataset()
                ResetValues()
                DoReadOnly(True)
                'Set form status
                FormButtonsPanelState = ButtonsState.OnDelete

        End Select
    End Sub

    Private Function getNewKeyValueDataTable() As DataTable
        ' Builds a table named Q with string columns K and V. K is unique, so adding a second row
        ' with the same key throws, which keeps one value per key.
        Dim kvDt As New DataTable("Q")
        kvDt.Columns.Add("K", GetType(String))
        kvDt.Columns("K").Unique = True
        kvDt.Columns.Add("V", GetType(String))
        Return kvDt
    End Function

    Private Function getEncryptedUserNamePasswrord() As String
        'This function makes use of clsStringCryptor class to encrypt provided text
        'A dataTable is used to 
        'save name values like key, value pairs

        Dim kvDt As DataTable = getNewKeyValueDataTable()

        kvDt.Rows.Clear()

        Dim kvDr As DataRow

        kvDr = kvDt.NewRow
        kvDr("K") = "UserName"
        ' The username is trimmed, while the password is stored exactly as typed, matching the
        ' untrimmed comparison in IsUsnmPwdValid.
        kvDr("V") = txtACESUname.Text.Trim
        kvDt.Rows.Add(kvDr)

        kvDr = kvDt.NewRow
        kvDr("K") = "PassWord"
        kvDr("V") = txtACESPw.Text
        kvDt.Rows.Add(kvDr)

        ' AcceptChanges marks both rows as unchanged before the table is serialised.
        kvDt.AcceptChanges()
        'Encrypt
        Dim cryptMsg As String = ""
        ' The table is serialised to an XML string, and that string is encrypted. Any text left in
        ' cryptMsg is discarded. Blank login fields still produce an encrypted table holding two
        ' empty values.
        Return StrEncryptor.Encrypt(StrEncryptor.getDataTableXmlString(kvDt), cryptMsg)

    End Function

    Private Function getDecryptedUserNamePasswrord(EncStr As String, ByRef Passwrord As String) As String
        'This function makes use of clsStringCryptor class to decrypt provided text
        'A dataTable is used to 
        'save name values like key, value pairs
        'Decrypt
        Dim uname As String = ""
        Dim pwd As String = ""

        Dim kvDt As DataTable = getNewKeyValueDataTable()

        Dim cryptMsg As String = ""
        ' Reverses the save path: decrypt the text, load the XML into a table with the same K/V
        ' shape, then read each key.
        Dim plainTxtStr As String = StrEncryptor.Decrypt(EncStr, cryptMsg)

        StrEncryptor.setXmlStringToDataTable(kvDt, plainTxtStr)

        ' A missing key leaves its value empty. For example, a table holding only UserName returns
        ' the name and sets the password to an empty string.
        If kvDt.Select("K = 'UserName'").Length > 0 Then uname = Trim(CStr(kvDt.Select("K = 'UserName'")(0)("V")))
        If kvDt.Select("K = 'PassWord'").Length > 0 Then pwd = CStr(kvDt.Select("K = 'PassWord'")(0)("V"))
        Passwrord = pwd

        Return uname
    End Function


    ''' <summary>
    ''' Set entries from selected row.
    ''' </summary>
    ''' <param name="pID">ID of the record to load.</param>
    ''' <returns>Return false when record not found</returns>
    ''' <remarks></remarks>
    Public Function SetValues(ByVal pID As Long) As Boolean
        Dim row As DataRow()
        ' The lookup uses the cached SearchDataSet rather than the database, so the record must be
        ' present in the last refill. pID is placed in the filter as a plain number.
        row = AssesseeRegister.SearchDataSet.Tables("Tbl_Register").Select("ID=" & CStr(pID))
        If row.Length > 0 Then
            FormID = row(0).Item("Code").ToString
            txtClientCode.Text = row(0).Item("Code").ToString
            txtAssesseeName.Text = row(0).Item("AssesseeName").ToString
            txtSTCNo.Text = row(0).Item("STCNo").ToString
            txtPremisesCode.Text = row(0).Item("PremisesCode").ToString
            ' Stored constitution values are mapped to the longer texts shown in the combo, and
            ' the save handler maps them back. For example, the stored value "Limited Liability
            ' Partnership" displays as "Partnership/Limited Liability Partnership".
            Select Case row(0).Item("Constitution").ToString.Trim
                Case "Proprietorship/Individual"
                    cmbConstitution.Text = "Proprietorship/Individual/One Person Company"
                Case "Limited Liability Partnership"
                    cmbConstitution.Text = "Partnership/Limited Liability Partnership"
                Case Else
                    cmbConstitution.Text = row(0).Item("Constitution").ToString
            End Select

            Dim row2 As DataRow()
            ' The address row is matched on RegisterID equal to the register ID, and only the
            ' first matching row is used.
            row2 = AssesseeRegister.SearchDataSet.Tables("Tbl_Address").Select("RegisterID=" & CStr(pID))
            If row2.Length > 0 Then
                txtAddress1.Text = row2(0).Item("AddressLine1").ToString
                txtAddress2.Text = row2(0).Item("AddressLine2").ToString
                txtPIN.Text = row2(0).Item("PIN").ToString
                txtPhone.Text = row2(0).Item("Phone").ToString
                ' txtCommName is filled from the Comment column, and the save handler passes the
                ' same box back in the matching position.
                txtCommName.Text = row2(0).Item("Comment").ToString
                txtCommissionerateCode.Text = row2(0).Item("Commissionerate").ToString
                txtDivision.Text = row2(0).Item("Division").ToString
                txtRange.Text = row2(0).Item("Range").ToString
                Dim desc As Object
                desc = row2(0).Item("Description")

                ' Description stores the GAR flag inverted. Any non-blank text, which the save
                ' handler writes as "GAR NOT NEEDED", means not required; null or blank means
                ' required. Setting Checked fires CheckedChanged, which shows or hides the fields.
                If Not IsDBNull(desc) AndAlso Not String.IsNullOrEmpty(Trim(CStr(desc))) Then
                    chkGAR7Required.Checked = False
                Else
                    chkGAR7Required.Checked = True
                End If

            End If

            ' Any failure in this block is ignored. The record still loads, and the username and
            ' password boxes stay as cleared below.
            Try
                txtACESUname.Clear()
                txtACESPw.Clear()
                Dim pw As String
                Dim txt As String = ""

                pw = ""
                txt = ""
                ' The register row's Description holds the encrypted login table written by the
                ' save handler.
                pw = row(0).Item("Description").ToString
                ' pw first holds the encrypted text and then the decrypted username; the password
                ' comes back through txt. Both password boxes receive it so that the retype check
                ' passes.
                pw = getDecryptedUserNamePasswrord(pw, txt)

                txtACESUname.Text = pw
                txtACESPw.Text = txt
                txtACESPwRetype.Text = txt

            Catch ex As Exception

            End Try
            SetValues = True
        Else
            ' The user is warned, and False keeps the form's state unchanged, because the search
            ' handler only switches state on True.
            MessageBox.Show("Selected record could not found, please click reset and try again...", "Record not found !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SetValues = False
        End If

    End Function

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        setButtonsPanel(ButtonsState.OnNew)
    End Sub

    Private Sub EditToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripButton.Click
        setButtonsPanel(ButtonsState.OnEdit)
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ' Runs every validator and shows the message box on failure; nothing is written unless all
        ' of them pass.
        If ValidateEntries(True) Then

            Dim errMessage As String = ""
            Dim saveMessage As String = ""
            Dim ID As Long
            Dim uNmPwdEnc As String
            ' The login is encrypted on every save, so saving an edited record overwrites the
            ' stored login with whatever the boxes hold now.
            uNmPwdEnc = getEncryptedUserNamePasswrord()

            Dim constitution As String
            constitution = Me.cmbConstitution.Text.Trim()
            ' Reverses the mapping in SetValues; for example, "Proprietorship/Individual/One
            ' Person Company" is stored as "Proprietorship/Individual".
            Select Case constitution.Trim
                Case "Proprietorship/Individual/One Person Company"
                    constitution = "Proprietorship/Individual"
                Case "Partnership/Limited Liability Partnership"
                    constitution = "Limited Liability Partnership"
                Case Else
                    constitution = constitution
            End Select

            ' The register row is saved first, with Now passed as both times. ID is handed to
            ' SaveAddressToDb holding whatever value SaveToDb left in it; that is the value
            ' SetValues later matches against RegisterID. The GAR flag goes to the address row as
            ' an empty string when the box is checked and "GAR NOT NEEDED" when it is not.
            If AssesseeRegister.SaveToDb(FormID, txtClientCode.Text.Trim, txtAssesseeName.Text.Trim, _
                                  txtSTCNo.Text.Trim, txtPremisesCode.Text.Trim, constitution, _
                                  Now, Now, "", uNmPwdEnc, errMessage, ID) Then
                'Save address

                If AssesseeRegister.SaveAddressToDb(FormID, ID, _
                                             txtAddress1.Text.Trim _
                                             , txtAddress2.Text.Trim _
                                             , txtPIN.Text.Trim _
                                             , txtPhone.Text.Trim _
                                             , txtCommissionerateCode.Text.Trim _
                                             , txtDivision.Text.Trim _
                                             , txtRange.Text.Trim _
                                             , True, Now, Now, txtCommName.Text.Trim, IIf(Me.chkGAR7Required.Checked, String.Empty, "GAR NOT NEEDED"), errMessage) Then

                    ' This runs only after both saves succeed. FormID becomes the code, and OnSave
                    ' refills the dataset before ResetSearchSource rebuilds the search grid from
                    ' it, so the new row appears there. The backup is then written from the
                    ' refreshed data.
                    FormID = Me.txtClientCode.Text.Trim
                    MessageBox.Show("Saved successfully.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    setButtonsPanel(ButtonsState.OnSave)
                    ResetSearchSource()
                    BakupClientData()
                Else
                    'Saving address failed
                    saveMessage = "Address saving failed. Please edit this record and save address." & Environment.NewLine
                End If

            End If

            ' Failure messages appear only when a call has put text into errMessage. saveMessage
            ' adds the address hint when the register row was saved but the address was not.
            If errMessage <> "" Then
                MessageBox.Show(errMessage, "Error")
                MessageBox.Show(saveMessage & "Saving failed.", "Failed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub

    Private Sub SearchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripButton.Click
        ' Shows the reused search form modally. Only OK loads the chosen SelectedID; any other
        ' result leaves the form unchanged.
        If SerachForm.ShowDialog(Me) = DialogResult.OK Then
            If SetValues(SerachForm.SelectedID) Then
                setButtonsPanel(ButtonsState.OnSearch)
            End If
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' A record must be loaded, meaning FormID is not empty. The default button is the second
        ' one, No, and only Yes goes on to delete.
        If FormID.Trim.Length > 0 AndAlso MessageBox.Show("Are you sure to delete this record?", "delete?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            If AssesseeRegister.DeleteFromDb(FormID) Then
                ' After a successful delete, OnDelete refills the dataset and clears the form,
                ' then the search source is rebuilt and a backup is written, in the same order as
                ' after a save.
                setButtonsPanel(ButtonsState.OnDelete)
                ResetSearchSource()
                BakupClientData()
            End If
        End If
    End Sub

    Private Sub ResetToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripButton.Click
        'If Current form status is anything except the previous in database, confirm before reset
        If txtAssesseeName.Enabled Then
            ' Confirmation is asked only while the fields are unlocked, in New or Edit; a locked
            ' record resets without asking.
            If MessageBox.Show("All the entries will be cleared. " & Environment.NewLine & "Do you want to proceed ?", "Reset", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                setButtonsPanel(ButtonsState.OnReset)
            End If
        Else
            setButtonsPanel(ButtonsState.OnReset)
        End If
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        ' mCloseCinfirmed tells FormClosing that the question has already been answered here, so
        ' the user is not asked twice.
        mCloseCinfirmed = False
        'Confirm unsaved data
        If txtAssesseeName.Enabled Then
            If MessageBox.Show(String.Format("Current record has been changed and need to be saved.{0}Are you sure to close without saving changes ?", Environment.NewLine), "Exit session", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The flag must be set before Close, because FormClosing runs inside the Close
                ' call.
                mCloseCinfirmed = True
                Me.Close()
            End If
        Else

            ' In this locked case FormClosing would not ask anyway, since it also requires
            ' txtAssesseeName.Enabled, so setting the flag after Close changes nothing.
            Me.Close()
            mCloseCinfirmed = True
        End If
    End Sub
    Private Sub frmRegister_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the UserClosing reason can bring up a prompt; every other close reason passes
        ' through untouched.
        Select Case e.CloseReason
            Case CloseReason.MdiFormClosing
            Case CloseReason.None
            Case CloseReason.FormOwnerClosing
            Case CloseReason.WindowsShutDown
            Case CloseReason.UserClosing
                ' Asks only when the fields are unlocked and the Close button has not already
                ' confirmed. Yes lets the close go ahead, while No or Cancel sets e.Cancel and
                ' keeps the form open.
                If Not mCloseCinfirmed AndAlso txtAssesseeName.Enabled Then
                    If MessageBox.Show(String.Format("Current record has been changed and need to be saved.{0}Are you sure to close without saving changes ?", Environment.NewLine), "Exit session", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    Else
                        e.Cancel = True
                    End If
                End If
            Case CloseReason.TaskManagerClosing
        End Select
    End Sub


    Private Sub txtAssesseeName_TextChanged(sender As Object, e As EventArgs) Handles txtAssesseeName.TextChanged
        ' Acts only while a new record is being entered (state OnNew, the box enabled and New
        ' disabled) and the trimmed name has at least 2 characters. Loading, editing or clearing a
        ' record therefore never regenerates the code.
        If FormButtonsPanelState = ButtonsState.OnNew AndAlso txtAssesseeName.Enabled _
        AndAlso Not NewToolStripButton.Enabled AndAlso txtAssesseeName.Text.Trim.Length > 1 Then
            ' A code shorter than 6 characters is fetched again before the prefix is applied.
            If txtClientCode.Text.Trim.Length < 6 Then
                setAssesseeCode(True)
            End If

            'Set first two letters from assessee name
            If txtClientCode.Text.Trim.Length = 8 AndAlso txtClientCode.Text.Trim.Substring(0, 2) = txtAssesseeName.Text.Trim.Substring(0, 2) Then
                Exit Sub
            End If

            ChangeAssesseeCode()
        End If
    End Sub

    Private Sub ChangeAssesseeCode()
        Try
            ' The prefix comes from the name upper-cased, with everything outside A-Z then
            ' removed. For example, "3m acme" becomes "3M ACME", then "MACME", giving "MA". With
            ' fewer than two letters, the code is left unchanged.
            Dim str1 As String = txtAssesseeName.Text.ToUpper
            str1 = rgxReplacer.Replace(str1, "")
            If str1.Length >= 2 Then
                Dim tft As String
                tft = str1.Substring(0, 2).ToUpper
                ' The code's current length picks the case. Under 6, a new code is fetched and the
                ' prefix is put in front. At exactly 6, the prefix is added, so "000123" becomes
                ' "MA000123". Longer codes keep their last 6 characters and swap the prefix, so
                ' "AC000123" becomes "MA000123".
                If txtClientCode.Text.Trim.Length < 6 Then
                    setAssesseeCode(True)
                    txtClientCode.Text = tft & txtClientCode.Text
                ElseIf txtClientCode.Text.Trim.Length = 6 Then
                    txtClientCode.Text = tft & txtClientCode.Text.Trim.Substring(0, 6)
                Else
                    txtClientCode.Text = tft & txtClientCode.Text.Trim.Substring(txtClientCode.Text.Trim.Length - 6)
                End If
            End If
        Catch ex As Exception
            ' On any error, the code is fetched again with the argument False, and both errors are
            ' shown. The inner Try makes sure a second failure is still reported.
            Try
                setAssesseeCode(False)
            Catch exr As Exception
                MessageBox.Show("ChangeAssesseeCode " & exr.Message)
            End Try
            MessageBox.Show("ChangeAssesseeCode " & ex.Message)
        End Try
    End Sub

    Private Sub chkGAR7Required_CheckedChanged(sender As Object, e As EventArgs) Handles chkGAR7Required.CheckedChanged
        ' Runs on every change, including when ResetValues or SetValues set the box in code.
        Gar7DataEntryState()
    End Sub

    Private Function Gar7DataEntryState() As Boolean
        Try

            ' Only visibility changes here. The validators read chkGAR7Required.Checked
            ' themselves, so hidden fields are never flagged.
            lblAddress1.Visible = chkGAR7Required.Checked
            LabelPhone.Visible = chkGAR7Required.Checked
            LabelPIN.Visible = chkGAR7Required.Checked

            LabelCommName.Visible = chkGAR7Required.Checked
            LabelCommCode.Visible = chkGAR7Required.Checked
            LabelDivCode.Visible = chkGAR7Required.Checked
            LabelRange.Visible = chkGAR7Required.Checked


            txtAddress1.Visible = chkGAR7Required.Checked
            txtAddress2.Visible = chkGAR7Required.Checked
            txtPhone.Visible = chkGAR7Required.Checked
            txtPIN.Visible = chkGAR7Required.Checked

            txtCommName.Visible = chkGAR7Required.Checked
            txtCommissionerateCode.Visible = chkGAR7Required.Checked
            txtDivision.Visible = chkGAR7Required.Checked
            txtRange.Visible = chkGAR7Required.Checked
        Catch ex As Exception
            ' With a debugger attached, the stack trace is shown; otherwise only a short warning
            ' appears.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", Environment.NewLine, "Gar7DataEntryState", ex.Message, ex.StackTrace))
            Else
                MessageBox.Show("Gar Data Entry State " & Environment.NewLine & ex.Message, "Abnormal Case", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try

        ' Returns the checkbox state; the callers in this form ignore it.
        Return chkGAR7Required.Checked
    End Function

    Private Sub BakupClientData()
        Try
            Dim fileName As String = ""
            ' The backup is written only when ValidatekBackupFile, given fileName and True,
            ' returns True, and it goes to the fileName left by that call. The whole SearchDataSet
            ' is written, so this belongs after the refill. Errors are shown only when a debugger
            ' is attached; otherwise they pass silently.
            If clsGlobals.ValidatekBackupFile(fileName, True) Then
                Dim backupMsg As String = ""
                clsGlobals.BackUpClientDataToFile(AssesseeRegister.SearchDataSet, fileName, backupMsg, False)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("Error on frmClients.BakupClientData : {0}{1}{0}{2}", Environment.NewLine, ex.Message, ex.StackTrace))
            End If
        End Try
    End Sub


    Private Sub txtSTCNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSTCNo.KeyPress
        Try
            ' The typed lowercase letter is replaced with its uppercase form at the selection or
            ' caret. Marking the key handled stops the original character from being inserted as
            ' well. Only typed keys pass through here, so pasted text keeps its case.
            If Char.IsLower(e.KeyChar) Then
                DirectCast(sender, TextBox).SelectedText = CStr(Char.ToUpper(e.KeyChar))
                e.Handled = True
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("Error on frmClients.txtSTCNo_KeyPress : {0}{1}{0}{2}", Environment.NewLine, ex.Message, ex.StackTrace))
            End If
        End Try
    End Sub

    Private Sub txtACESUname_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtACESUname.KeyPress
        Try
            ' Mirrors the STC handler in reverse: typed capitals are lowered so the username
            ' satisfies the lowercase rule in IsUsnmPwdValid.
            If Char.IsUpper(e.KeyChar) Then
                DirectCast(sender, TextBox).SelectedText = CStr(Char.ToLower(e.KeyChar))
                e.Handled = True
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("Error on frmClients.txtACESUname_KeyPress : {0}{1}{0}{2}", Environment.NewLine, ex.Message, ex.StackTrace))
            End If
        End Try
    End Sub

End Class
