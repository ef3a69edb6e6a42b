' Holds the Part A header fields of a return as a bindable, serializable object and checks them
' before use. Each property setter stores its value and raises PropertyChanged, and the financial
' year, return period, large tax payer and constitution setters also raise their own change events
' so other code can react. New sets empty defaults and the year 2012-2013, then InitNew must be
' called to fill the combo box lists and select their first entries. Validate runs the field
' checks, including the shared ValidateFinancialYear and ValidateReturnPeriod, and copies the
' results into ErrorMessages and WarningMessages.
Imports System.ComponentModel

<Serializable()> _
Public Class clsPartA
  Implements ComponentModel.INotifyPropertyChanged

  ''' <summary>
  ''' NonSerialized on an event applies to its hidden delegate field, so subscribed handlers such as
  ''' forms are left out when the object is serialized.
  ''' </summary>
  <NonSerialized()> _
  Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

  ''' <summary>
  ''' These texts are the combo box entries, and the setters and validators compare selections
  ''' against them as plain strings, so changing a value here changes what counts as a match.
  ''' </summary>
  Public Const OriginalReturn As String = "Original Return"
  Public Const RevisedReturn As String = "Revised Return"
  ''' <summary>
  ''' PleaseSelect is the placeholder entry InitNew puts first in the return type list, and Validate
  ''' reports it as an error wherever it is still selected.
  ''' </summary>
  Public Const PleaseSelect As String = "Please select"
  Public Const Yes As String = "Yes"
  Public Const No As String = "No"


  ''' <summary>
  ''' ValidateReturnPeriod rejects April-September for 2012-2013 and accepts July-September
  ''' (2012-2013) only for that year.
  ''' </summary>
  Public Const ReturnPeriodAprSep As String = "April-September"
  Public Const ReturnPeriodOctMar As String = "October-March"
  Public Const ReturnPeriodJulSep As String = "July-September (2012-2013)"

  <NonSerialized()> _
  Public Event ReturnPeriodChanged(ByVal sender As Object, ByVal e As EventArgs)
  <NonSerialized()> _
    Public Event ConstitutionChanged(ByVal sender As Object, ByVal e As EventArgs)
  <NonSerialized()> _
    Public Event LargeTaxPayerChanged(ByVal sender As Object, ByVal e As EventArgs)
  <NonSerialized()> _
  Public Event FinancialYearChanged(ByVal sender As Object, ByVal e As EventArgs)

  ''' <summary>
  ''' Only raises PropertyChanged when the value actually changes; nothing in this class validates
  ''' or resets it.
  ''' </summary>
  Dim mHaveCenvatCredit As Boolean = False
  Public Property HaveCenvatCredit() As Boolean
    Get
      Return Me.mHaveCenvatCredit
    End Get
    Set(ByVal value As Boolean)
      If value <> Me.mHaveCenvatCredit Then
        Me.mHaveCenvatCredit = value

        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("HaveCenvatCredit"))
      End If
    End Set
  End Property

  ''' <summary>
  ''' The list setters here always raise PropertyChanged, even for the same list, so assigning a
  ''' list makes bound combo boxes reload their items.
  ''' </summary>
  Private m_ReturnTypeList As BindingList(Of String)
  ''' <summary>
  ''' Combo box list
  ''' </summary>
  Public Property ReturnTypeList() As BindingList(Of String)
    Get
      Return m_ReturnTypeList
    End Get
    Set(ByVal value As BindingList(Of String))
      m_ReturnTypeList = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnTypeList"))
    End Set
  End Property
  Private m_ReturnType As String
  ''' <summary>
  ''' Selected combo box item
  ''' </summary>
  Public Property ReturnType() As String
    Get
      Return m_ReturnType
    End Get
    Set(ByVal value As String)
      m_ReturnType = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnType"))
    End Set
  End Property
  Private m_STCNumber As String
  Public Property STCNumber() As String
    Get
      Return m_STCNumber
    End Get
    Set(ByVal value As String)
      ' VB string comparison treats Nothing and "" as equal, so assigning "" to an unset field
      ' changes nothing and raises no event.
      If m_STCNumber <> value Then
        m_STCNumber = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("STCNumber"))
      End If
    End Set
  End Property
  Private m_AssesseeName As String
  Public Property AssesseeName() As String
    Get
      Return m_AssesseeName
    End Get
    Set(ByVal value As String)
      If m_AssesseeName <> value Then
        m_AssesseeName = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseeName"))
      End If
    End Set
  End Property

  Private m_FinancialYear As String
  Public Property FinancialYear() As String
    Get
      Return m_FinancialYear
    End Get
    Set(ByVal value As String)
      ' Trimming comes before the equality check, so " 2013-2014 " and "2013-2014" count as the
      ' same year.
      If Not (String.IsNullOrEmpty(value)) Then
        value = value.Trim
      End If
      ' Both events are raised only for a new value: bound controls that write an equal year
      ' back would otherwise raise them again without end.
      If m_FinancialYear = value Then Exit Property
      m_FinancialYear = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FinancialYear"))
      RaiseEvent FinancialYearChanged(Me, New EventArgs)
    End Set
  End Property
  ''' <summary>
  ''' Returns the first four characters of the year as a number, floored at 2012: "2014-2015" gives
  ''' 2014, "2010-2011" gives 2012, and an empty, too short or non-numeric year also gives 2012.
  ''' </summary>
  Public Function getStartingFinancialYear() As Integer
    Try
      If String.IsNullOrEmpty(Me.FinancialYear) Then
        Return 2012
      End If
      ' The length test keeps Substring(0, 4) in range; a value of three characters or fewer falls
      ' through to the final Return 2012.
      If Me.FinancialYear.Trim.Length > 3 Then
        Dim _Year As String = Me.FinancialYear.Trim.Substring(0, 4)
        If IsNumeric(_Year) AndAlso Val(_Year) >= 2012 Then
          ' Val returns a Double, so Math.Floor drops any fraction before the result is converted
          ' to Integer.
          Return Math.Floor(Val(_Year))
        Else
          Return 2012
        End If
      End If
    Catch ex As Exception
      ' An exception is only shown in a message box and the method still returns 2012 below.
      MessageBox.Show("getStartingFinancialYear " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
    Return 2012
  End Function
  Private m_ReturnPeriodList As BindingList(Of String)
  ''' <summary>
  ''' Combo box list
  ''' </summary>
  Public Property ReturnPeriodList() As BindingList(Of String)
    Get
      Return m_ReturnPeriodList
    End Get
    Set(ByVal value As BindingList(Of String))
      m_ReturnPeriodList = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriodList"))
    End Set
  End Property
  Private m_ReturnPeriod As String
  ''' <summary>
  ''' Selected combo box item
  ''' </summary>
  Public Property ReturnPeriod() As String
    Get
      Return m_ReturnPeriod
    End Get
    Set(ByVal value As String)
      ' Both events fire only on a real change, PropertyChanged first, so ReturnPeriodChanged
      ' handlers already see the new value.
      If m_ReturnPeriod <> value Then
        m_ReturnPeriod = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
        RaiseEvent ReturnPeriodChanged(Me, New EventArgs)
      End If
    End Set
  End Property

  Private _LargeTaxPayerList As BindingList(Of String)
  Public Property LargeTaxPayerList() As BindingList(Of String)
    Get
      Return _LargeTaxPayerList
    End Get
    Set(ByVal value As BindingList(Of String))
      _LargeTaxPayerList = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("LargeTaxPayerList"))
    End Set
  End Property
  Private _LargeTaxPayer As String
  Public Property LargeTaxPayer() As String
    Get
      Return _LargeTaxPayer
    End Get
    Set(ByVal value As String)
      ' The two events are raised before NotLargeTaxPayer is updated, so handlers of
      ' LargeTaxPayerChanged still read its old value.
      If _LargeTaxPayer <> value Then
        _LargeTaxPayer = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("LargeTaxPayer"))
        RaiseEvent LargeTaxPayerChanged(Me, New EventArgs)

        ' Only the Yes entry makes NotLargeTaxPayer False; No, PleaseSelect or any other text
        ' makes it True.
        NotLargeTaxPayer = IIf(_LargeTaxPayer = Yes, False, True)

      End If
    End Set
  End Property
  Private m_LargeTaxPayerName As String
  Public Property LargeTaxPayerName() As String
    Get
      Return m_LargeTaxPayerName
    End Get
    Set(ByVal value As String)
      If m_LargeTaxPayerName <> value Then
        m_LargeTaxPayerName = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("LargeTaxPayerName"))
      End If
    End Set
  End Property

  Private m_NotLargeTaxPayer As Boolean
  Public Property NotLargeTaxPayer() As Boolean
    Get
      Return m_NotLargeTaxPayer
    End Get
    Set(ByVal value As Boolean)
      If m_NotLargeTaxPayer <> value Then
        m_NotLargeTaxPayer = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NotLargeTaxPayer"))
      End If
    End Set
  End Property

  Private m_PremisesCode As String
  Public Property PremisesCode() As String
    Get
      Return m_PremisesCode
    End Get
    Set(ByVal value As String)
      If m_PremisesCode <> value Then
        m_PremisesCode = value
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PremisesCode"))
      End If
    End Set
  End Property

  Private m_Constitution As String
  Public Property Constitution() As String
    Get
      Return m_Constitution
    End Get
    Set(ByVal value As String)
      ' Raises both events on every assignment, even when the constitution is unchanged.
      m_Constitution = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Constitution"))
      RaiseEvent ConstitutionChanged(Me, New EventArgs)
    End Set
  End Property

  Private m_ConstitutionList As BindingList(Of String)
  Public Property ConstitutionList() As BindingList(Of String)
    Get
      Return m_ConstitutionList
    End Get
    Set(ByVal value As BindingList(Of String))
      m_ConstitutionList = value
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ConstitutionList"))
    End Set
  End Property

  ''' <summary>
  ''' The setter raises no event, so Validate refills the existing list in place rather than
  ''' assigning a new one, keeping bound views in step.
  ''' </summary>
  Private m_ErrorMessages As BindingList(Of clsValidateInfo)
  Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
    Get
      Return m_ErrorMessages
    End Get
    Set(ByVal value As BindingList(Of clsValidateInfo))
      m_ErrorMessages = value
    End Set
  End Property
  Private m_WarningMessages As BindingList(Of clsValidateInfo)
  Public Property WarningMessages() As BindingList(Of clsValidateInfo)
    Get
      Return m_WarningMessages
    End Get
    Set(ByVal value As BindingList(Of clsValidateInfo))
      m_WarningMessages = value
    End Set
  End Property

#Region " Validate Begin"

  ''' <summary>
  ''' Adds at most one error, tagged "Part A 5", to the caller's list and returns whether the period
  ''' is acceptable. The year-dependent rules run only when IsValidFinancialYear is True.
  ''' </summary>
  Shared Function ValidateReturnPeriod(ByVal Owner As clsPartA, _
                                       ByVal ReturnPeriod As String, _
                                       ByVal IsValidFinancialYear As Boolean, _
                                       ByVal FinancialYear As String, _
                                       ByRef _tempErrorList As List(Of clsValidateInfo)) As Boolean
    Try
      Dim strError As String
      If String.IsNullOrEmpty(ReturnPeriod) Then
        strError = "Return Period should not be empty."
        _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 5", String.Format(strError), ValidationResultType.Error))
        Return False
      End If

      ' A period that is still the placeholder counts as not chosen.
      If ReturnPeriod = PleaseSelect Then
        strError = "Please select the Return Period."
        _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 5", String.Format(strError), ValidationResultType.Error))
        Return False
      End If
      If IsValidFinancialYear AndAlso ReturnPeriod = ReturnPeriodAprSep Then
        ' Substring(5, 4) needs nine characters, which a True IsValidFinancialYear from
        ' ValidateFinancialYear guarantees; "2012-2013" gives FYear 2012 and EYear 2013.
        Dim FYear As Integer = Val(FinancialYear.Trim.Substring(0, 4))
        Dim EYear As Integer = Val(FinancialYear.Trim.Substring(5, 4))
        ' April-September is refused only for 2012-2013: with "2012-2013" it adds an error, while
        ' with "2013-2014" it returns True.
        If FYear = 2012 AndAlso EYear = 2013 Then
          strError = String.Format("Invalid Return Period '{0}'.{1}   This Program is applicable for return period starting from 2012 July.", ReturnPeriodAprSep, Environment.NewLine)
          _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 5", String.Format(strError), ValidationResultType.Error))
          Return False
        Else
          Return True
        End If

      End If

      If IsValidFinancialYear AndAlso ReturnPeriod = ReturnPeriodJulSep Then
        Dim FYear As Integer = Val(FinancialYear.Trim.Substring(0, 4))
        Dim EYear As Integer = Val(FinancialYear.Trim.Substring(5, 4))
        ' The reverse rule: July-September (2012-2013) passes with "2012-2013" but adds an error
        ' for "2013-2014".
        If Not (FYear = 2012 AndAlso EYear = 2013) Then
          strError = String.Format("Selected Return Period '{0}'{1}  ONLY applicable for Financial Year '2012-2013'.", ReturnPeriodJulSep, Environment.NewLine)
          _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 5", String.Format(strError), ValidationResultType.Error))
          Return False
        Else
          Return True
        End If
      End If
      ' Any other period, such as October-March, or any period when the year was invalid, passes
      ' here.
      Return True
    Catch ex As Exception
      ' On an exception the message is shown and the period counts as invalid, with no entry added
      ' to the list.
      MessageBox.Show("ValidateReturnPeriod " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
      Return False
    End Try
  End Function
  ''' <summary>
  ''' Checks in order for empty text, length nine after trimming, the yyyy-yyyy pattern, a start
  ''' year of 2012 or later and a one-year span. It stops at the first failure, adding one "Part A
  ''' 4" error.
  ''' </summary>
  Shared Function ValidateFinancialYear(ByVal Owner As Object, _
                                        ByVal FinancialYear As String, _
                                        ByRef _tempErrorList As List(Of clsValidateInfo)) As Boolean
    Dim Valid As Boolean = False
    Try
      Dim strError As String
      If String.IsNullOrEmpty(FinancialYear) Then
        strError = "Financial year should not be empty."
        _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 4", String.Format(strError), ValidationResultType.Error))
        Return False
      End If

      ' The length is measured on trimmed text, which is also what the later Substring calls read.
      If FinancialYear.Trim.Length <> 9 Then
        strError = "Financial year must be in the format 'yyyy-yyyy'. e.g. 2012-2013"
        _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 4", String.Format(strError), ValidationResultType.Error))
        Return False
      End If

      If clsEntryValidator.RegularExpMatched(FinancialYear, _
                                             "[0-9]{4}(-)[0-9]{4}", _
                                             Text.RegularExpressions.RegexOptions.None, _
                                             "", _
                                             "") = False Then
        strError = "Financial year must be in the format 'yyyy-yyyy'. e.g. 2012-2013"
        _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 4", String.Format(strError), ValidationResultType.Error))
        Return False
      End If

      If clsEntryValidator.RegularExpMatched(FinancialYear, _
                                            "[0-9]{4}(-)[0-9]{4}", _
                                            Text.RegularExpressions.RegexOptions.None, _
                                            "", _
                                            "") Then
        ' For "2012-2013" FYear is 2012 and EYear is 2013. Both come from fixed positions, so the
        ' dash must be the fifth character.
        Dim FYear As Integer = Val(FinancialYear.Trim.Substring(0, 4))
        Dim EYear As Integer = Val(FinancialYear.Trim.Substring(5, 4))
        ' "2011-2012" stops here because its start year is below 2012.
        If FYear < 2012 Then
          strError = String.Format("Invalid Financial year. This Program is applicable for return period starting from 2012 July")
          _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 4", String.Format(strError), ValidationResultType.Error))
          Return False
        End If
        ' "2012-2014" fails here with the suggestion "2012-2013", built from FYear and FYear + 1.
        If (EYear - FYear) <> 1 Then
          strError = String.Format("Pleae enter a valid Financial Year. e.g. {0}-{1}.", FYear, FYear + 1)
          _tempErrorList.Add(New clsValidateInfo(Owner, "Part A 4", String.Format(strError), ValidationResultType.Error))
          Return False
        End If
        Valid = True
        Return True
      End If
    Catch ex As Exception
      MessageBox.Show("ValidateFinancialYear " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
    ' Valid is still False whenever this line is reached, so an exception or an unmatched pattern
    ' gives False.
    Return Valid
  End Function

  ''' <summary>
  ''' Gathers errors in temporary lists and only then replaces the contents of ErrorMessages and
  ''' WarningMessages. Returns True only when no error was found.
  ''' </summary>
  Friend Function Validate() As Boolean
    Try
      Dim _tempErrorList As New List(Of clsValidateInfo)
      Dim _tempWarningList As New List(Of clsValidateInfo)

      Dim strError As String = ""
      If String.IsNullOrEmpty(ReturnType) Then
        strError = "Return Type should not be empty."
        _tempErrorList.Add(New clsValidateInfo(Me, "Part A 1", String.Format(strError), ValidationResultType.Error))
      ElseIf ReturnType = PleaseSelect Then
        strError = "Please select a return type."
        _tempErrorList.Add(New clsValidateInfo(Me, "Part A 1", String.Format(strError), ValidationResultType.Error))
      End If

      ' The year result is passed on so that ValidateReturnPeriod skips its year-based Substring
      ' checks when the year is malformed, and an invalid year is reported once instead of twice.
      Dim VFY As Boolean = ValidateFinancialYear(Me, Me.FinancialYear, _tempErrorList)

      ' The returned flag is not needed because any failure has already been added to
      ' _tempErrorList.
      ValidateReturnPeriod(Me, Me.ReturnPeriod, VFY, Me.FinancialYear, _tempErrorList)

      If String.IsNullOrEmpty(LargeTaxPayer) Then
        strError = "Please specify whether opted to act as large tax payer."
        _tempErrorList.Add(New clsValidateInfo(Me, "Part A 6", String.Format(strError), ValidationResultType.Error))
      ElseIf LargeTaxPayer = PleaseSelect Then
        strError = "Please specify whether opted to act as large tax payer."
        _tempErrorList.Add(New clsValidateInfo(Me, "Part A 6", String.Format(strError), ValidationResultType.Error))
      End If

      ' Only the placeholder is flagged here; an empty or Nothing constitution passes.
      If Constitution = PleaseSelect Then
        strError = "Please select a Constitutions."
        _tempErrorList.Add(New clsValidateInfo(Me, "Part A 8", String.Format(strError), ValidationResultType.Error))
      End If


      ' Clear followed by Add keeps the same BindingList instances, which bound controls observe,
      ' rather than swapping in new ones.
      Me.ErrorMessages.Clear()
      For Each Info As clsValidateInfo In _tempErrorList
        Me.ErrorMessages.Add(Info)
      Next

      ' No warnings are added in this method, so WarningMessages ends up empty after each
      ' successful call.
      Me.WarningMessages.Clear()
      For Each Info As clsValidateInfo In _tempWarningList
        Me.WarningMessages.Add(Info)
      Next
      Return (_tempErrorList.Count <= 0)
    Catch ex As Exception
      MessageBox.Show("Validate A1  " & ex.Message)
    End Try
    ' Reached only after an exception, in which case the message lists may not have been
    ' refreshed.
    Return False
  End Function

#End Region

  ''' <summary>
  ''' Creates the lists empty and sets defaults but adds no combo items; InitNew does that.
  ''' </summary>
  Public Sub New()
    Try
      Me.ErrorMessages = New BindingList(Of clsValidateInfo)
      Me.WarningMessages = New BindingList(Of clsValidateInfo)
      Me.ReturnTypeList = New BindingList(Of String)

      ' Because Nothing equals "" in VB string comparison, these empty assignments leave their
      ' fields Nothing and raise no events.
      Me.STCNumber = ""
      Me.AssesseeName = ""
      ' Goes through the setter, so FinancialYearChanged fires during construction, before any
      ' handler can be attached.
      Me.FinancialYear = "2012-2013"
      Me.ReturnPeriodList = New BindingList(Of String)
      Me.LargeTaxPayerList = New BindingList(Of String)
      Me.LargeTaxPayerName = ""

      Me.PremisesCode = ""
      Me.ConstitutionList = New BindingList(Of String)
    Catch ex As Exception
      MessageBox.Show("New PartA " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
  End Sub

  ''' <summary>
  ''' Appends items rather than replacing them, so it expects the lists still empty as New leaves
  ''' them; a second call would add duplicate entries.
  ''' </summary>
  Public Sub InitNew()
    Try
      If Me.ErrorMessages Is Nothing Then
        Me.ErrorMessages = New BindingList(Of clsValidateInfo)
      End If
      If Me.WarningMessages Is Nothing Then
        Me.WarningMessages = New BindingList(Of clsValidateInfo)
      End If

      Dim RT_List As BindingList(Of String)
      If Me.ReturnTypeList Is Nothing Then
        Me.ReturnTypeList = New BindingList(Of String)
      End If
      RT_List = Me.ReturnTypeList
      With RT_List
        ' The placeholder goes first so that selecting it below shows an unchosen return type,
        ' which Validate reports.
        .Add(PleaseSelect)
        .Add(OriginalReturn)
        .Add(RevisedReturn)
      End With
      RT_List = Nothing
      Me.ReturnType = PleaseSelect

      If Me.ReturnPeriodList Is Nothing Then
        Me.ReturnPeriodList = New BindingList(Of String)
      End If
      Dim RP_List As BindingList(Of String)
      RP_List = Me.ReturnPeriodList

      ' Copies only the DisplayItem text of each shared clsReturn entry into this object's own
      ' list.
      For index As Integer = 0 To clsReturn.ReturnPeriodList.Count - 1
        RP_List.Add(clsReturn.ReturnPeriodList(index).DisplayItem)
      Next
      RP_List = Nothing
      ' Indexing entry 0 throws if clsReturn supplied no periods; the exception is caught below
      ' and shown in a message box.
      Me.ReturnPeriod = Me.ReturnPeriodList(0)

      If Me.LargeTaxPayerList Is Nothing Then
        Me.LargeTaxPayerList = New BindingList(Of String)
      End If
      ' Unlike the other lists, this assigns the shared clsReturn list itself, so this object and
      ' clsReturn then refer to the same BindingList.
      Me.LargeTaxPayerList = clsReturn.LargeTaxPayerList
      ' Assigning the first entry runs the LargeTaxPayer setter, which also sets NotLargeTaxPayer
      ' from it.
      Me.LargeTaxPayer = Me.LargeTaxPayerList(0)

      If Me.ConstitutionList Is Nothing Then
        Me.ConstitutionList = New BindingList(Of String)
      End If
      Dim CT_List As BindingList(Of String)
      CT_List = Me.ConstitutionList

      For index As Integer = 0 To clsReturn.ConstitutionList.Count - 1
        CT_List.Add(clsReturn.ConstitutionList(index).DisplayItem)
      Next
      CT_List = Nothing
      ' The Constitution setter always raises ConstitutionChanged, so handlers run here even if
      ' the value was already set.
      Me.Constitution = Me.ConstitutionList(0)
    Catch ex As Exception
      MessageBox.Show("InitNew PartA " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try
  End Sub


End Class
