''' <summary>
''' Holds a company filer's one-person-company answers for data binding, and each changed property
''' raises PropertyChanged. Choosing a dropdown item cascades: the item string sets a Boolean flag,
''' and the flag sets a Yes/No text, so the three stay in step whichever one is assigned. Validate
''' reads the two item strings, builds the messages shown to the user, and records an
''' enmOnePersonCompanyCheck state that OnePersonCompanyCheckState then exposes. Reset returns the
''' answers and that state to their unselected starting point.
''' </summary>
<Serializable()> _
Public Class clsOnePersionCompanyInfo
   Implements System.ComponentModel.INotifyPropertyChanged

   ''' <summary>
   ''' Setting the flags first fills both check-box texts with "No" even though the flags are
   ''' already False, because each flag setter writes its text on every call. The item setters then
   ''' force both flags to False again.
   ''' </summary>
   Public Sub New()
       IsOnePersonCompany = False
       IsPrevAggregateGt50Lac = False

       OnePersonCompanyItem = "Please select"
       PrevAggregateGt50LacItem = "Please select"
   End Sub

   ''' <summary>
   ''' Unlike the constructor, this also puts the Validate state back to UNCHECKED, so
   ''' OnePersonCompanyCheckState stops reporting an earlier answer.
   ''' </summary>
   Public Sub Reset()
       mOnePersonCompanyState = clsReturn.enmOnePersonCompanyCheck.UNCHECKED
       IsOnePersonCompany = False
       IsPrevAggregateGt50Lac = False

       OnePersonCompanyItem = "Please select"
       PrevAggregateGt50LacItem = "Please select"
   End Sub

   Public Shadows Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

   ''' <summary>
   ''' Lets code other than this class's setters raise the event for any property name. The setters
   ''' here raise it directly instead.
   ''' </summary>
   Protected Sub RaisePropertyChanged(ByVal propertyName As String)
       RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
   End Sub


   'backing field
   Private m_IsOnePersonCompanyList As New List(Of String) From {"Please select", "Yes", "No"}
   ''' <summary>
   ''' The first entry matches the placeholder that the constructor, Reset and Validate use, and
   ''' "Yes" is the only entry the item setter maps to True. The strings have to match exactly for
   ''' that mapping and for Validate to work.
   ''' </summary>
   Public ReadOnly Property IsOnePersonCompanyList() As List(Of String)
       Get
           Return m_IsOnePersonCompanyList
       End Get

   End Property

   Private m_OnePersonCompanyItem As String
   Public Property OnePersonCompanyItem() As String
       Get
           Return m_OnePersonCompanyItem
       End Get

       Set(ByVal value As String)
           If m_OnePersonCompanyItem <> value Then
               'change the backing field
               m_OnePersonCompanyItem = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OnePersonCompanyItem"))
           End If
           ' This runs even when the value is unchanged, so assigning the same item again still
           ' brings the flag back in step. Any value other than "Yes", including the placeholder
           ' or "No", gives False.
           If m_OnePersonCompanyItem = "Yes" Then
               IsOnePersonCompany = True
           Else
               IsOnePersonCompany = False
           End If
       End Set


   End Property


   'backing field
   Private m_IsOnePersonCompany As Boolean
   Public Property IsOnePersonCompany() As Boolean
       Get
           Return m_IsOnePersonCompany
       End Get

       Set(ByVal value As Boolean)
           If m_IsOnePersonCompany <> value Then
               'change the backing field
               m_IsOnePersonCompany = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("IsOnePersonCompany"))
           End If
           ' Like the item setter, this rewrites the text on every call, so OnePersionCheckBoxText
           ' always mirrors the flag as "Yes" or "No".
           If m_IsOnePersonCompany = True Then
               OnePersionCheckBoxText = "Yes"
           Else
               OnePersionCheckBoxText = "No"
           End If
       End Set


   End Property

   'backing field
   Private m_IsPrevAggregateGt50LacList As New List(Of String) From {"Please select", "Yes", "No"}
   ''' <summary>
   ''' Same three entries as IsOnePersonCompanyList, with the same exact-match requirement for
   ''' PrevAggregateGt50LacItem and Validate.
   ''' </summary>
   Public ReadOnly Property IsPrevAggregateGt50LacList() As List(Of String)
       Get
           Return m_IsPrevAggregateGt50LacList
       End Get
   End Property

   Private m_PrevAggregateGt50LacItem As String
   Public Property PrevAggregateGt50LacItem() As String
       Get
           Return m_PrevAggregateGt50LacItem
       End Get

       Set(ByVal value As String)
           If m_PrevAggregateGt50LacItem <> value Then
               'change the backing field
               m_PrevAggregateGt50LacItem = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PrevAggregateGt50LacItem"))
           End If
           ' Same cascade as OnePersonCompanyItem: only "Yes" makes the flag True, and the flag
           ' setter in turn writes AggregateCheckBoxText.
           If m_PrevAggregateGt50LacItem = "Yes" Then
               IsPrevAggregateGt50Lac = True
           Else
               IsPrevAggregateGt50Lac = False
           End If
       End Set
   End Property

   'backing field
   Private m_IsPrevAggregateGt50Lac As Boolean
   Public Property IsPrevAggregateGt50Lac() As Boolean
       Get
           Return m_IsPrevAggregateGt50Lac
       End Get

       Set(ByVal value As Boolean)
           If m_IsPrevAggregateGt50Lac <> value Then
               'change the backing field
               m_IsPrevAggregateGt50Lac = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("IsPrevAggregateGt50Lac"))
           End If
           ' Runs on every assignment, so AggregateCheckBoxText cannot drift from the flag even
           ' when no change event was raised.
           If m_IsPrevAggregateGt50Lac = True Then
               AggregateCheckBoxText = "Yes"
           Else
               AggregateCheckBoxText = "No"
           End If
       End Set
   End Property

   'backing field
   Private m_OnePersionCheckBoxText As String
   Public Property OnePersionCheckBoxText() As String
       Get
           Return m_OnePersionCheckBoxText
       End Get

       Set(ByVal value As String)
           If m_OnePersionCheckBoxText <> value Then
               'change the backing field
               m_OnePersionCheckBoxText = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OnePersionCheckBoxText"))
           End If
       End Set
   End Property

   'backing field
   Private m_AggregateCheckBoxText As String
   Public Property AggregateCheckBoxText() As String
       Get
           Return m_AggregateCheckBoxText
       End Get

       Set(ByVal value As String)
           If m_AggregateCheckBoxText <> value Then
               'change the backing field
               m_AggregateCheckBoxText = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AggregateCheckBoxText"))
           End If
       End Set
   End Property


   'backing field
   Private m_AssesseeName As String
   Public Property AssesseeName() As String
       Get
           Return m_AssesseeName
       End Get

       Set(ByVal value As String)
           If m_AssesseeName <> value Then
               'change the backing field
               m_AssesseeName = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AssesseeName"))
           End If
       End Set
   End Property

   'backing field
   Private m_FinancialYear As String
   Public Property FinancialYear() As String
       Get
           Return m_FinancialYear
       End Get

       Set(ByVal value As String)
           If m_FinancialYear <> value Then
               'change the backing field
               m_FinancialYear = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FinancialYear"))
           End If
       End Set
   End Property

   'backing field
   Private m_Constitution As String
   Public Property Constitution() As String
       Get
           Return m_Constitution
       End Get

       Set(ByVal value As String)
           If m_Constitution <> value Then
               'change the backing field
               m_Constitution = value
               'raise changed event
               RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Constitution"))
           End If
       End Set
   End Property


   ''' <summary>
   ''' Only Validate and Reset change this value. It starts as UNCHECKED through this initializer,
   ''' which the constructor relies on.
   ''' </summary>
   Private mOnePersonCompanyState As clsReturn.enmOnePersonCompanyCheck = clsReturn.enmOnePersonCompanyCheck.UNCHECKED

   ''' <summary>
   ''' Returns the messages one per line with the trailing line break trimmed, so an empty string
   ''' means both answers are complete.
   ''' </summary>
   Public Function Validate() As String
       Dim sb As New System.Text.StringBuilder

       Try
           If Me.OnePersonCompanyItem = "Please select" Then
               sb.AppendLine("Please select whether Filling Return as One Person Company.")
           End If

           If Me.OnePersonCompanyItem = "Yes" Then
               ' The turnover question is required only when the filer answered Yes to the first
               ' question. After a No, its placeholder is accepted.
               If Me.PrevAggregateGt50LacItem = "Please select" Then
                   sb.AppendLine("Please select whether Aggregate Taxable Value of Previous Year from All Premises greater than 50 Lakhs.")
               End If
           End If

           ' For example, Yes then Yes gives COLUMNCHANGEDSIX, Yes then No gives CONTINUEFOUR, and
           ' No gives NOTONEPERSON whatever the second answer is. If the first answer is still the
           ' placeholder, or is Yes with the second unanswered, no branch matches and the state
           ' keeps the value from the last Validate or Reset.
           If Me.OnePersonCompanyItem = "Yes" AndAlso Me.PrevAggregateGt50LacItem = "Yes" Then
               mOnePersonCompanyState = clsReturn.enmOnePersonCompanyCheck.COLUMNCHANGEDSIX
           ElseIf Me.OnePersonCompanyItem = "Yes" AndAlso Me.PrevAggregateGt50LacItem = "No" Then
               mOnePersonCompanyState = clsReturn.enmOnePersonCompanyCheck.CONTINUEFOUR
           ElseIf Me.OnePersonCompanyItem = "No" Then
               mOnePersonCompanyState = clsReturn.enmOnePersonCompanyCheck.NOTONEPERSON
           End If
       Catch ex As Exception
           ' Errors are shown to the user rather than thrown. The attached-debugger branch adds
           ' the stack trace, and any messages gathered before the failure are still returned.
           If System.Diagnostics.Debugger.IsAttached Then
               MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", Environment.NewLine, "clsOnePersionCompanyInfo.Validate", ex.Message, ex.StackTrace))
           Else
               MessageBox.Show("Validate " & Environment.NewLine & ex.Message, "Abnormal Case",
                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
           End If
       End Try

       Return sb.ToString().Trim()
   End Function

   ''' <summary>
   ''' Reflects the most recent Validate or Reset, not the current item values, so call Validate
   ''' after the answers change before reading it.
   ''' </summary>
   Public ReadOnly Property OnePersonCompanyCheckState As clsReturn.enmOnePersonCompanyCheck
       Get
           Return mOnePersonCompanyState
       End Get
   End Property

End Class
