Option Strict Off

Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' The return's core: constructor and InitNew for a new return, its parts, periods and shared
''' lists, the return properties, the schema version, the payable and cash totals and the links
''' made among the parts after a new return or a load.
''' </summary>
Partial Public Class clsReturn

#Region " One Person Company check "
    ''' <summary>
    ''' State of the One Person Company confirmation. The names used by the dialog
    ''' (CONTINUEFOUR, COLUMNCHANGEDSIX), the main window (CHECKED_*) and the V6 header (Yes_,
    ''' YesAndNotSelectedY, IsHalfYearly) are other names of the same states; those other names
    ''' are left out of the saved file, so a state is always written under its first name.
    ''' </summary>
    Public Enum enmOnePersonCompanyCheck
        ''' <summary>
        ''' UNCHECKED is the state New and InitNew start from. For a proprietorship constitution,
        ''' UpdateReturnUnitPeriod treats it like every state other than
        ''' CHECKED_TRUE_EXCEEDS_50_LAKH and gives HalfYearly.
        ''' </summary>
        UNCHECKED = 0
        ''' <summary>One Person Company, previous year's aggregate value up to 50 lakh: quarterly payment.</summary>
        CHECKED_TRUE_BELOW_50_LAKH = 1
        ''' <summary>One Person Company, previous year's aggregate value above 50 lakh: monthly payment.</summary>
        CHECKED_TRUE_EXCEEDS_50_LAKH = 2
        ''' <summary>Not a One Person Company.</summary>
        NOTONEPERSON = 3
        ''' <summary>
        ''' YEARNOTAPPLICABLE has no other name. In UpdateReturnUnitPeriod it falls into the branch
        ''' that is not CHECKED_TRUE_EXCEEDS_50_LAKH, so a proprietorship in this state pays
        ''' HalfYearly.
        ''' </summary>
        YEARNOTAPPLICABLE = 4
        ''' <summary>
        ''' Each of these names shares the number of a state above, so it is the same value. A test
        ''' against CHECKED_TRUE_EXCEEDS_50_LAKH is therefore also true for Yes_ and
        ''' COLUMNCHANGEDSIX. CHECKED_FALSE and IsHalfYearly both equal NOTONEPERSON, which is 3.
        ''' </summary>
        <XmlIgnore()> CHECKED_FALSE = NOTONEPERSON
        <XmlIgnore()> CONTINUEFOUR = CHECKED_TRUE_BELOW_50_LAKH
        <XmlIgnore()> COLUMNCHANGEDSIX = CHECKED_TRUE_EXCEEDS_50_LAKH
        <XmlIgnore()> YesAndNotSelectedY = CHECKED_TRUE_BELOW_50_LAKH
        <XmlIgnore()> Yes_ = CHECKED_TRUE_EXCEEDS_50_LAKH
        <XmlIgnore()> IsHalfYearly = NOTONEPERSON
    End Enum

    ''' <summary>
    ''' The setter acts only when the value really changes. It stores the state, announces it, and
    ''' then works the unit period out again. Listeners therefore hear of the new state before any
    ''' ReturnUnitPeriod change, which raises its own event. Example: for a proprietorship, going
    ''' from CHECKED_TRUE_BELOW_50_LAKH to CHECKED_TRUE_EXCEEDS_50_LAKH turns HalfYearly into
    ''' Monthly.
    ''' </summary>
    Public Property OnePersonCompanyCheckState() As enmOnePersonCompanyCheck
        Get
            Return _OnePersonCompanyCheck
        End Get
        Set(ByVal value As enmOnePersonCompanyCheck)
            ' Assigning the same state again, as a binding may do, raises no event and pushes no
            ' unit period to the parts.
            If _OnePersonCompanyCheck <> value Then
                _OnePersonCompanyCheck = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("OnePersonCompanyCheckState"))
                ' UpdateReturnUnitPeriod returns at once while PartA is Nothing. A state set
                ' before the parts exist is only stored, and it takes effect when
                ' MakeLinkAmongCalculators calls UpdateReturnUnitPeriod.
                UpdateReturnUnitPeriod()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter pass the list reference through unchanged, so the caller and the
    ''' return share one list. There is no event and no check for Nothing.
    ''' </summary>
    Public Property FileBefOnePersStateChange() As List(Of String)
        Get
            Return m_FileBefOnePersStateChange
        End Get
        Set(ByVal value As List(Of String))
            m_FileBefOnePersStateChange = value
        End Set
    End Property

    ''' <summary>
    ''' Plain storage of the list reference, like FileBefOnePersStateChange, with no event and no
    ''' check for Nothing.
    ''' </summary>
    Public Property AppDataFileBefOnePStateChange() As List(Of String)
        Get
            Return m_AppDataFileBefOnePStateChange
        End Get
        Set(ByVal value As List(Of String))
            m_AppDataFileBefOnePStateChange = value
        End Set
    End Property

    ''' <summary>True once the return has been read back from its file.</summary>
    <XmlIgnore()> Public Property OnceSerialized() As Boolean
        Get
            Return m_OnceSerialized
        End Get
        Set(ByVal value As Boolean)
            ' Being XmlIgnore'd, the flag is never written to the saved file, and setting it
            ' raises no PropertyChanged.
            m_OnceSerialized = value
        End Set
    End Property
#End Region

#Region " Constructor and InitNew "
    ''' <summary>
    ''' Creates an empty return, as the loader needs it. A new return needs InitNew as well,
    ''' which creates and initialises the parts.
    ''' </summary>
    Public Sub New()
        ' New fills in only the containers, the lists and the defaults that a loader can fill. It
        ' does not assign PartA to PartK, which InitNew creates. That is why every method below
        ' checks each part for Nothing before using it.
        m_ServicePart = New BindingList(Of clsServicePart)
        _ReturnProperty = New clsReturnProperty
        m_ChallanGAR7 = New List(Of clsChallanGAR7)
        _ColumnHeadings = New clsColumnHeadings
        ' The period starts at Select, for which GetSchemaVersion returns UNKNOWN, until Part A or
        ' the properties dialog picks a real period.
        m_ReturnPeriod = enmST_Return_Period.Select
        ' Monthly is only a starting value. UpdateReturnUnitPeriod replaces it from the
        ' constitution once PartA exists.
        m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly
        m_SchemaVersion = enmSchemaVersions.UNKNOWN
        m_PartI_OldVisible = True
        _OnePersonCompanyCheck = enmOnePersonCompanyCheck.UNCHECKED
        ' The three finders are assigned through their fields. The Handles clauses further down
        ' join their PartGObjectNeeded events to this return as each one is assigned.
        m_LateFeeFinder = New clsLateFeeCalculator
        m_InterestFinder = New clsInterestFinder
        m_PenaltyFinder = New clsPenaltyFinder
        ' Any failure while reading the application version leaves an empty version string instead
        ' of stopping construction. InitNew copies this string into _CreatedVersion.
        Try
            _Version = My.Application.Info.Version.ToString
        Catch ex As Exception
            _Version = ""
        End Try

        ' Each A10 to A13 question gets its own list instance holding Yes and then No. Because the
        ' instances differ, controls bound to different questions do not share one current item.
        ' These lists are XmlIgnore'd and are built again by New for every instance.
        _A10_1List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
        _A10_2List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
        _A10_3List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
        _A10_4List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
        _A11_1List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
        _A12_1List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
        _A13_1List = New BindingList(Of String)(New String() {clsServicePart.Yes, clsServicePart.No})
    End Sub

    ''' <summary>
    ''' Makes this a new return: every part created and initialised, the return properties at
    ''' their defaults applied, the parts linked. Runs once per instance.
    ''' </summary>
    Public Sub InitNew()
        ' The flag makes InitNew run once per instance; a second call returns without touching the
        ' parts.
        If _flag_InitNewCalled Then Exit Sub
        Try
            ' The flag is set before any work is done. If an exception stops InitNew partway, a
            ' later call still returns at once and leaves the half-built parts as they are.
            _flag_InitNewCalled = True

            ' Each part is assigned through its property. That raises PropertyChanged and, for the
            ' parts with Handles clauses (A, D, E, F), joins their events to this return. Parts C,
            ' G, I33 and J are only constructed here, with no InitNew call. The parts must exist
            ' before AcceptReturnProperties runs below, because it copies values into them.
            PartA = New clsPartA
            PartA.InitNew()
            PartC = New clsPartC
            PartD = New clsPartD
            PartD.InitNew()
            PartE = New clsPartE
            PartE.InitNew()
            PartF = New clsPartF
            PartF.InitNew()
            PartG = New clsPartG
            PartH = New clsPartH
            PartH.InitNew()
            PartI12 = New clsPartI12
            PartI12.InitNew()
            PartI31 = New clsPartI31
            PartI31.InitNew()
            PartI32 = New clsPartI32
            PartI32.InitNew()
            PartI33 = New clsPartI33
            PartJ = New clsPartJ
            PartK = New clsPartK
            PartK.InitNew()

            ' Clear keeps the same list instances that bindings may already hold, instead of
            ' putting new lists in their place.
            m_ServicePart.Clear()
            m_ChallanGAR7.Clear()
            ' The field is set directly, not through the property, so no event fires and no unit
            ' period is worked out here. MakeLinkAmongCalculators does that at the end.
            _OnePersonCompanyCheck = enmOnePersonCompanyCheck.UNCHECKED

            ' A fresh property object is filled from the program's return settings. If reading the
            ' settings throws partway, the assignments made so far stay, the rest keep the
            ' object's defaults, and ResetChanges is skipped.
            _ReturnProperty = New clsReturnProperty
            ' A new return takes its AutoCalc and auto-fill choices from the program's return settings.
            Try
                With clsGlobals.MySettings.ReturnSettings
                    _ReturnProperty.ReverseCharge = .AutoCalcReverseCharge
                    _ReturnProperty.Abatement = .AutoCalcAbatement
                    _ReturnProperty.ServiceTaxPayable = .AutoCalcSTPayable
                    _ReturnProperty.EduCessPayable = .AutoCalcEduCessPayable
                    _ReturnProperty.SHECPayable = .AutoCalcSHECPayable
                    _ReturnProperty.SBCessPayable = .AutoCalcSBCessPayable
                    _ReturnProperty.KrishiKalyanPayable = .AutoCalcKrishiKalyanPayable
                    _ReturnProperty.D1Row = .AutoFillD1Row
                    _ReturnProperty.DA1Row = .AutoFillDA1Row
                    _ReturnProperty.DB1Row = .AutoFillDB1Row
                    _ReturnProperty.E1Row = .AutoFillE1Row
                    _ReturnProperty.F1Row = .AutoFillF1Row
                End With
                _ReturnProperty.ResetChanges()
            Catch ex As Exception
                ' Without the settings the return properties keep their own defaults.
            End Try
            ' The object passed in is _ReturnProperty itself, so the ReferenceEquals test inside
            ' skips Accept and only pushes the values into the parts. ServicePart is empty at this
            ' point, so the AutoCalc setters find no calculators to update.
            AcceptReturnProperties(_ReturnProperty)

            ' A new return records the running version as the version it was created with. The
            ' created and modified times both use the local Now.
            _CreatedVersion = _Version
            m_FileCtreated = Now
            m_FileModified = Now

            ' The list handlers are joined first. MakeLinkAmongCalculators then works out the unit
            ' period and pushes period, year, schema and flags into the new parts.
            RecreateCalculatorsRowEventHandlers()
            MakeLinkAmongCalculators()
        Catch ex As Exception
            ' With a debugger attached, the message shows the method name, the error and the
            ' stack. Otherwise only a short message appears. In both cases the exception is
            ' swallowed, InitNew returns normally, and the once-only flag stays set.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "clsReturn.InitNew ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("InitNew Return " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
#End Region

#Region " Shared lists "
    ''' <summary>
    ''' Built on first read and then returned as the same instance to every caller and every return,
    ''' so a change to the list shows everywhere. It holds the older wording for the first two
    ''' constitutions.
    ''' </summary>
    Public Shared ReadOnly Property ConstitutionList() As BindingList(Of clsAcesListItem)
        Get
            If m_ConstitutionList Is Nothing Then
                m_ConstitutionList = NewConstitutionList(Cons_ProprietorshipIndividual_Old, Cons_LimitedLiabilityPartnership_Old)
            End If
            Return m_ConstitutionList
        End Get
    End Property

    ''' <summary>The V6 texts: One Person Company and Partnership wording.</summary>
    Public Shared ReadOnly Property V6ConstitutionList() As BindingList(Of clsAcesListItem)
        Get
            ' Same item values as ConstitutionList. Only the texts of the proprietorship and
            ' partnership entries differ.
            If m_V6ConstitutionList Is Nothing Then
                m_V6ConstitutionList = NewConstitutionList(Cons_ProprietorshipIndividual_New, Cons_LimitedLiabilityPartnership_New)
            End If
            Return m_V6ConstitutionList
        End Get
    End Property

    ''' <summary>
    ''' The first item carries -1 as its value, standing for no constitution chosen. Every other
    ''' item carries a T_ASSESSEECONSTITUTION value. UpdateReturnUnitPeriod compares
    ''' PartA.Constitution with the texts Cons_* and "A Firm", so those texts here must match the
    ''' Select Case exactly, or that constitution falls back to Monthly.
    ''' </summary>
    Private Shared Function NewConstitutionList(ByVal Proprietorship As String, ByVal Partnership As String) As BindingList(Of clsAcesListItem)
        Dim List As New BindingList(Of clsAcesListItem)
        List.Add(New clsAcesListItem(clsPartA.PleaseSelect, -1))
        List.Add(New clsAcesListItem(Proprietorship, T_ASSESSEECONSTITUTION.ProprietorshipIndividual))
        List.Add(New clsAcesListItem(Partnership, T_ASSESSEECONSTITUTION.LimitedLiabilityPartnership))
        List.Add(New clsAcesListItem("Registered Public Limited Company", T_ASSESSEECONSTITUTION.RegisteredPublicLimitedCompany))
        List.Add(New clsAcesListItem("Registered Private Limited Company", T_ASSESSEECONSTITUTION.RegisteredPrivateLimitedCompany))
        List.Add(New clsAcesListItem("Registered Trust", T_ASSESSEECONSTITUTION.RegisteredTrust))
        List.Add(New clsAcesListItem("Society/Co-operative Society", T_ASSESSEECONSTITUTION.SocietyCooperativeSociety))
        ' The text "A Firm" is repeated as a literal in UpdateReturnUnitPeriod. Changing it here
        ' alone would move firms from HalfYearly to Monthly.
        List.Add(New clsAcesListItem("A Firm", T_ASSESSEECONSTITUTION.AFirm))
        List.Add(New clsAcesListItem("Hindu Undivided Family", T_ASSESSEECONSTITUTION.HinduUndividedFamily))
        List.Add(New clsAcesListItem("Government", T_ASSESSEECONSTITUTION.Government))
        List.Add(New clsAcesListItem("An Association of Persons or Body of Individuals, whether incorporated or not", T_ASSESSEECONSTITUTION.AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot))
        List.Add(New clsAcesListItem("A Local Authority", T_ASSESSEECONSTITUTION.ALocalAuthority))
        List.Add(New clsAcesListItem("Every Artificial Juridical Person, not falling within any of the preceding sub-clauses", T_ASSESSEECONSTITUTION.EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses))
        Return List
    End Function

    Public Shared ReadOnly Property LargeTaxPayerList() As BindingList(Of String)
        Get
            ' Built on first read and shared by every return. AcceptReturnProperties only ever
            ' writes Yes or No into Part A, never the PleaseSelect entry.
            If _LargeTaxPayerList Is Nothing Then
                _LargeTaxPayerList = New BindingList(Of String)(New String() {clsPartA.PleaseSelect, clsPartA.Yes, clsPartA.No})
            End If
            Return _LargeTaxPayerList
        End Get
    End Property

    ''' <summary>Part A's period texts, each with its enmST_Return_Period value.</summary>
    Public Shared ReadOnly Property ReturnPeriodList() As BindingList(Of clsAcesListItem)
        Get
            ' The list maps the texts both ways. m_PartA_ReturnPeriodChanged looks up a text to
            ' get its enum value, and ApplyReturnPeriod looks up a value to get its text. Both use
            ' FirstOrDefault, so texts and values must each stay unique or the first match wins.
            If m_ReturnPeriodList Is Nothing Then
                m_ReturnPeriodList = New BindingList(Of clsAcesListItem)
                m_ReturnPeriodList.Add(New clsAcesListItem(clsPartA.PleaseSelect, enmST_Return_Period.Select))
                m_ReturnPeriodList.Add(New clsAcesListItem(clsPartA.ReturnPeriodAprSep, enmST_Return_Period.April_September))
                m_ReturnPeriodList.Add(New clsAcesListItem(clsPartA.ReturnPeriodOctMar, enmST_Return_Period.October_March))
                m_ReturnPeriodList.Add(New clsAcesListItem(clsPartA.ReturnPeriodJulSep, enmST_Return_Period.July_September2012_13))
            End If
            Return m_ReturnPeriodList
        End Get
    End Property

    ''' <summary>
    ''' The A10 to A13 lists are per instance, read-only and XmlIgnore'd, so they are never saved
    ''' and each instance gets them from New.
    ''' </summary>
    <XmlIgnore()> Public ReadOnly Property A10_1List() As BindingList(Of String)
        Get
            Return _A10_1List
        End Get
    End Property
    <XmlIgnore()> Public ReadOnly Property A10_2List() As BindingList(Of String)
        Get
            Return _A10_2List
        End Get
    End Property
    <XmlIgnore()> Public ReadOnly Property A10_3List() As BindingList(Of String)
        Get
            Return _A10_3List
        End Get
    End Property
    <XmlIgnore()> Public ReadOnly Property A10_4List() As BindingList(Of String)
        Get
            Return _A10_4List
        End Get
    End Property
    <XmlIgnore()> Public ReadOnly Property A11_1List() As BindingList(Of String)
        Get
            Return _A11_1List
        End Get
    End Property
    <XmlIgnore()> Public ReadOnly Property A12_1List() As BindingList(Of String)
        Get
            Return _A12_1List
        End Get
    End Property
    <XmlIgnore()> Public ReadOnly Property A13_1List() As BindingList(Of String)
        Get
            Return _A13_1List
        End Get
    End Property
#End Region

#Region " Return properties and AutoCalc flags "
    ''' <summary>
    ''' The setter only replaces the object; it applies nothing to the return.
    ''' AcceptReturnProperties is the path that pushes the values into the parts.
    ''' </summary>
    Public Property ReturnProperties() As clsReturnProperty
        Get
            Return _ReturnProperty
        End Get
        Set(ByVal value As clsReturnProperty)
            _ReturnProperty = value
        End Set
    End Property

    ''' <summary>
    ''' Takes the values of the properties dialog and applies them to the return: STC number,
    ''' name, financial year, large taxpayer, return period, the AutoCalc flags and the auto-fill rows.
    ''' </summary>
    Public Sub AcceptReturnProperties(ByVal value As clsReturnProperty)
        ' A Nothing argument is ignored and the return keeps its current values.
        If value Is Nothing Then Exit Sub
        Try
            If _ReturnProperty Is Nothing Then _ReturnProperty = New clsReturnProperty
            ' When a different object comes in, its values are copied into the return's own object
            ' by Accept. When the same object comes in, as from InitNew, no copy is made and the
            ' values are only applied.
            If Not Object.ReferenceEquals(_ReturnProperty, value) Then _ReturnProperty.Accept(value)
            With _ReturnProperty
                If PartA IsNot Nothing Then
                    PartA.STCNumber = .STCNumber
                    PartA.AssesseeName = .AssesseeName
                    PartA.FinancialYear = .FinancialYear
                    ' The Boolean becomes Part A's Yes or No text. ResetReturnProperties reverses
                    ' this by comparing with Yes.
                    PartA.LargeTaxPayer = If(.LargeTaxPayer, clsPartA.Yes, clsPartA.No)
                End If
                ' This goes through the ReturnPeriod setter. If the period does not differ from
                ' the current one, the parts get nothing from this line; UpdateSchema at the end
                ' still runs.
                Me.ReturnPeriod = .ReturnPeriod

                ' The reverse charge and abatement setters only store and announce the flag. The
                ' other setters also pass the flag to both calculators of every ready service
                ' part.
                Me.AutoCalcReverseCharge = .ReverseCharge
                Me.AutoCalcAbatement = .Abatement
                Me.AutoCalcSTPayable = .ServiceTaxPayable
                Me.AutoCalcEduCessPayable = .EduCessPayable
                Me.AutoCalcSHECPayable = .SHECPayable
                Me.AutoCalcSBCessPayable = .SBCessPayable
                Me.AutoCalcKrishiKalyanPayable = .KrishiKalyanPayable
                Me.UseAdvaloremPercentInReverseChargeCalculation = .AddAdvaloremPercentToReverseCharge

                ' The auto-fill choices live in Parts D, E and F themselves. Each is set only if
                ' its part exists.
                If PartD IsNot Nothing Then
                    PartD.AutoFillD1Row = .D1Row
                    PartD.AutoFillDA1Row = .DA1Row
                    PartD.AutoFillDB1Row = .DB1Row
                End If
                If PartE IsNot Nothing Then PartE.AutoFillE1Row = .E1Row
                If PartF IsNot Nothing Then PartF.AutoFillF1Row = .F1Row
            End With
            ' The schema is worked out last, so it follows the financial year and return period
            ' just applied.
            UpdateSchema()
        Catch ex As Exception
            ' A failure shows a message. Values applied before the failing step stay applied and
            ' the steps after it are skipped.
            MessageBox.Show("AcceptReturnProperties " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Brings ReturnProperties back in line with the return's present values, so the properties
    ''' dialog opens on them.
    ''' </summary>
    Public Sub ResetReturnProperties()
        ' This runs opposite to AcceptReturnProperties: it reads the return's present values back
        ' into the property object. It reads STCNumber, AssesseeName and FinancialYear through
        ' properties that give "" while PartA is Nothing.
        Try
            If _ReturnProperty Is Nothing Then _ReturnProperty = New clsReturnProperty
            With _ReturnProperty
                .STCNumber = Me.STCNumber
                .AssesseeName = Me.AssesseeName
                .FinancialYear = Me.FinancialYear
                .ReturnPeriod = Me.ReturnPeriod
                ' Only the Yes text gives True, so PleaseSelect and No both give False. Without
                ' PartA, LargeTaxPayer keeps whatever the object already held.
                If PartA IsNot Nothing Then .LargeTaxPayer = (PartA.LargeTaxPayer = clsPartA.Yes)

                .ReverseCharge = Me.AutoCalcReverseCharge
                .Abatement = Me.AutoCalcAbatement
                .ServiceTaxPayable = Me.AutoCalcSTPayable
                .EduCessPayable = Me.AutoCalcEduCessPayable
                .SHECPayable = Me.AutoCalcSHECPayable
                .SBCessPayable = Me.AutoCalcSBCessPayable
                .KrishiKalyanPayable = Me.AutoCalcKrishiKalyanPayable
                .AddAdvaloremPercentToReverseCharge = Me.UseAdvaloremPercentInReverseChargeCalculation

                If PartD IsNot Nothing Then
                    .D1Row = PartD.AutoFillD1Row
                    .DA1Row = PartD.AutoFillDA1Row
                    .DB1Row = PartD.AutoFillDB1Row
                End If
                If PartE IsNot Nothing Then .E1Row = PartE.AutoFillE1Row
                If PartF IsNot Nothing Then .F1Row = PartF.AutoFillF1Row

                ' File name and times are copied so the dialog can show them. ResetChanges is
                ' called last, once every field has been refreshed.
                .FileName = Me.ReturnFileName
                .FileCtreated = Me.FileCtreated
                .FileModified = Me.FileModified
                .ResetChanges()
            End With
        Catch ex As Exception
            MessageBox.Show("ResetReturnProperties " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Stored and announced only. The calculators get no reverse charge flag from this setter, and
    ''' MakeLinkAmongCalculators sets theirs to False.
    ''' </summary>
    Public Property AutoCalcReverseCharge() As Boolean
        Get
            Return m_AutoCalcReverseCharge
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcReverseCharge <> value Then
                m_AutoCalcReverseCharge = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcReverseCharge"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like AutoCalcReverseCharge, stored and announced only. The calculators' abatement flag is
    ''' set to False by MakeLinkAmongCalculators.
    ''' </summary>
    Public Property AutoCalcAbatement() As Boolean
        Get
            Return m_AutoCalcAbatement
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcAbatement <> value Then
                m_AutoCalcAbatement = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcAbatement"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' A change reaches the provider and receiver calculators of each ready service part before
    ''' PropertyChanged fires. Parts whose calculators do not exist yet are skipped, and
    ''' MakeLinkAmongCalculators gives them the flag later. Example: three services, one with no
    ''' ReceiverCalculator, means two services have both calculators updated.
    ''' </summary>
    Public Property AutoCalcSTPayable() As Boolean
        Get
            Return m_AutoCalcSTPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcSTPayable <> value Then
                m_AutoCalcSTPayable = value
                For Each Item As clsServicePart In ServicePartsReady()
                    Item.ProviderCalculator.AutoCalcSTPayable = value
                    Item.ReceiverCalculator.AutoCalcSTPayable = value
                Next
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcSTPayable"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as AutoCalcSTPayable: both calculators of each ready service part get the flag,
    ''' then the event fires.
    ''' </summary>
    Public Property AutoCalcEduCessPayable() As Boolean
        Get
            Return m_AutoCalcEduCessPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcEduCessPayable <> value Then
                m_AutoCalcEduCessPayable = value
                For Each Item As clsServicePart In ServicePartsReady()
                    Item.ProviderCalculator.AutoCalcEduCessPayable = value
                    Item.ReceiverCalculator.AutoCalcEduCessPayable = value
                Next
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcEduCessPayable"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: the SHE cess flag goes to both calculators of each ready service part.
    ''' </summary>
    Public Property AutoCalcSHECPayable() As Boolean
        Get
            Return m_AutoCalcSHECPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcSHECPayable <> value Then
                m_AutoCalcSHECPayable = value
                For Each Item As clsServicePart In ServicePartsReady()
                    Item.ProviderCalculator.AutoCalcSHECPayable = value
                    Item.ReceiverCalculator.AutoCalcSHECPayable = value
                Next
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcSHECPayable"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: the Swachh Bharat cess flag goes to both calculators of each ready service
    ''' part.
    ''' </summary>
    Public Property AutoCalcSBCessPayable() As Boolean
        Get
            Return m_AutoCalcSBCessPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcSBCessPayable <> value Then
                m_AutoCalcSBCessPayable = value
                For Each Item As clsServicePart In ServicePartsReady()
                    Item.ProviderCalculator.AutoCalcSBCessPayable = value
                    Item.ReceiverCalculator.AutoCalcSBCessPayable = value
                Next
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcSBCessPayable"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: the Krishi Kalyan cess flag goes to both calculators of each ready service
    ''' part.
    ''' </summary>
    Public Property AutoCalcKrishiKalyanPayable() As Boolean
        Get
            Return m_AutoCalcKrishiKalyanPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcKrishiKalyanPayable <> value Then
                m_AutoCalcKrishiKalyanPayable = value
                For Each Item As clsServicePart In ServicePartsReady()
                    Item.ProviderCalculator.AutoCalcKrishiKalyanPayable = value
                    Item.ReceiverCalculator.AutoCalcKrishiKalyanPayable = value
                Next
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AutoCalcKrishiKalyanPayable"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: the choice goes to both calculators of each ready service part.
    ''' </summary>
    Public Property UseAdvaloremPercentInReverseChargeCalculation() As Boolean
        Get
            Return m_UseAdvaloremPercentInReverseChargeCalculation
        End Get
        Set(ByVal value As Boolean)
            If m_UseAdvaloremPercentInReverseChargeCalculation <> value Then
                m_UseAdvaloremPercentInReverseChargeCalculation = value
                For Each Item As clsServicePart In ServicePartsReady()
                    Item.ProviderCalculator.UseAdvaloremPercentInReverseChargeCalculation = value
                    Item.ReceiverCalculator.UseAdvaloremPercentInReverseChargeCalculation = value
                Next
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("UseAdvaloremPercentInReverseChargeCalculation"))
            End If
        End Set
    End Property

    ''' <summary>The service parts whose two calculators exist (none while the file is still being read).</summary>
    Private Function ServicePartsReady() As List(Of clsServicePart)
        ' When the list is Nothing, an empty list is returned, so callers can loop without a
        ' check.
        If m_ServicePart Is Nothing Then Return New List(Of clsServicePart)
        ' ToList makes a separate snapshot, so callers loop over a copy and a change to the
        ' service list during the loop does not disturb it. Null entries, and entries missing
        ' either calculator, are left out.
        Return m_ServicePart.Where(Function(s) s IsNot Nothing AndAlso s.ProviderCalculator IsNot Nothing AndAlso s.ReceiverCalculator IsNot Nothing).ToList
    End Function
#End Region

#Region " Parts "
    Public Property PartA() As clsPartA
        Get
            Return m_PartA
        End Get
        Set(ByVal value As clsPartA)
            ' The Handles clauses bind PartA's ReturnPeriodChanged, FinancialYearChanged and
            ' ConstitutionChanged to the m_PartA field. Assigning a new Part A moves those
            ' handlers to the new object. The event fires even when the same object is assigned
            ' again.
            m_PartA = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartA"))
        End Set
    End Property

    Public Property ServicePart() As BindingList(Of clsServicePart)
        Get
            Return m_ServicePart
        End Get
        Set(ByVal value As BindingList(Of clsServicePart))
            ' A new list carries none of the handlers joined by
            ' RecreateCalculatorsRowEventHandlers until that method runs again.
            m_ServicePart = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServicePart"))
        End Set
    End Property

    Public Property PartC() As clsPartC
        Get
            Return m_PartC
        End Get
        Set(ByVal value As clsPartC)
            m_PartC = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartC"))
        End Set
    End Property

    Public Property PartD() As clsPartD
        Get
            Return m_PartD
        End Get
        Set(ByVal value As clsPartD)
            ' Assigning Part D moves the STCenvatCreditChanged handler to the new object.
            ' _TotalCashPaymentFinder still holds the earlier part until MakeLinkAmongCalculators
            ' or a first CalculateTotalCashPaymentsManually builds it again.
            m_PartD = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartD"))
        End Set
    End Property

    Public Property PartE() As clsPartE
        Get
            Return m_PartE
        End Get
        Set(ByVal value As clsPartE)
            ' Assigning Part E moves the EduCessCenvatCreditChanged handler to the new object.
            m_PartE = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartE"))
        End Set
    End Property

    Public Property PartF() As clsPartF
        Get
            Return m_PartF
        End Get
        Set(ByVal value As clsPartF)
            ' Assigning Part F moves the SHECessCenvatCreditChanged handler to the new object.
            m_PartF = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartF"))
        End Set
    End Property

    Public Property PartG() As clsPartG
        Get
            Return m_PartG
        End Get
        Set(ByVal value As clsPartG)
            m_PartG = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartG"))
        End Set
    End Property

    Public Property PartH() As clsPartH
        Get
            Return m_PartH
        End Get
        Set(ByVal value As clsPartH)
            m_PartH = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartH"))
        End Set
    End Property

    Public Property PartI12() As clsPartI12
        Get
            Return m_PartI12
        End Get
        Set(ByVal value As clsPartI12)
            m_PartI12 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartI12"))
        End Set
    End Property

    Public Property PartI31() As clsPartI31
        Get
            Return m_PartI31
        End Get
        Set(ByVal value As clsPartI31)
            m_PartI31 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartI31"))
        End Set
    End Property

    Public Property PartI32() As clsPartI32
        Get
            Return m_PartI32
        End Get
        Set(ByVal value As clsPartI32)
            m_PartI32 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartI32"))
        End Set
    End Property

    Public Property PartI33() As clsPartI33
        Get
            Return m_PartI33
        End Get
        Set(ByVal value As clsPartI33)
            m_PartI33 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartI33"))
        End Set
    End Property

    Public Property PartJ() As clsPartJ
        Get
            Return m_PartJ
        End Get
        Set(ByVal value As clsPartJ)
            m_PartJ = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartJ"))
        End Set
    End Property

    Public Property PartK() As clsPartK
        Get
            Return m_PartK
        End Get
        Set(ByVal value As clsPartK)
            m_PartK = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartK"))
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore'd, so challans are not written with the return. New and MakeLinkAmongCalculators
    ''' make sure the list is not Nothing.
    ''' </summary>
    <XmlIgnore()> Public Property ChallanGAR7() As List(Of clsChallanGAR7)
        Get
            Return m_ChallanGAR7
        End Get
        Set(ByVal value As List(Of clsChallanGAR7))
            m_ChallanGAR7 = value
        End Set
    End Property

    <XmlIgnore()> Public ReadOnly Property ColumnHeadings() As clsColumnHeadings
        Get
            Return _ColumnHeadings
        End Get
    End Property

    ''' <summary>
    ''' Assigning a finder moves its PartGObjectNeeded handler to the new object. Assigning Nothing
    ''' leaves it Nothing until MakeLinkAmongCalculators creates one again.
    ''' </summary>
    <XmlIgnore()> Public Property LateFeeFinder() As clsLateFeeCalculator
        Get
            Return m_LateFeeFinder
        End Get
        Set(ByVal value As clsLateFeeCalculator)
            m_LateFeeFinder = value
        End Set
    End Property

    <XmlIgnore()> Public Property InterestFinder() As clsInterestFinder
        Get
            Return m_InterestFinder
        End Get
        Set(ByVal value As clsInterestFinder)
            m_InterestFinder = value
        End Set
    End Property

    <XmlIgnore()> Public Property PenaltyFinder() As clsPenaltyFinder
        Get
            Return m_PenaltyFinder
        End Get
        Set(ByVal value As clsPenaltyFinder)
            m_PenaltyFinder = value
        End Set
    End Property
#End Region

#Region " Part A values "
    ''' <summary>
    ''' The value lives only in Part A, and this property is XmlIgnore'd, so it is saved only as
    ''' part of Part A. Without PartA the getter gives "" and the setter does nothing.
    ''' </summary>
    <XmlIgnore()> Public Property STCNumber() As String
        Get
            If PartA Is Nothing Then Return ""
            Return PartA.STCNumber
        End Get
        Set(ByVal value As String)
            If PartA IsNot Nothing Then PartA.STCNumber = value
        End Set
    End Property

    <XmlIgnore()> Public Property AssesseeName() As String
        Get
            If PartA Is Nothing Then Return ""
            Return PartA.AssesseeName
        End Get
        Set(ByVal value As String)
            If PartA IsNot Nothing Then PartA.AssesseeName = value
        End Set
    End Property

    <XmlIgnore()> Public Property FinancialYear() As String
        Get
            If PartA Is Nothing Then Return ""
            Return PartA.FinancialYear
        End Get
        Set(ByVal value As String)
            If PartA IsNot Nothing Then PartA.FinancialYear = value
        End Set
    End Property

    ''' <summary>
    ''' Goes through Part A like STCNumber. Setting it here leads to UpdateReturnUnitPeriod when
    ''' Part A raises ConstitutionChanged.
    ''' </summary>
    <XmlIgnore()> Public Property Constitution() As String
        Get
            If PartA Is Nothing Then Return ""
            Return PartA.Constitution
        End Get
        Set(ByVal value As String)
            If PartA IsNot Nothing Then PartA.Constitution = value
        End Set
    End Property

    Private Sub m_PartA_ReturnPeriodChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PartA.ReturnPeriodChanged
        ' Part A's text is turned into its enum value through ReturnPeriodList. A text that is not
        ' in the list leaves ReturnPeriod unchanged. This handler and ApplyReturnPeriod cannot
        ' call each other endlessly: ApplyReturnPeriod writes back to Part A only when the text
        ' differs, and the ReturnPeriod setter acts only when the value differs.
        Dim Item As clsAcesListItem = ReturnPeriodList.FirstOrDefault(Function(i) i.DisplayItem = PartA.ReturnPeriod)
        If Item IsNot Nothing Then Me.ReturnPeriod = CType(Item.ValueItem, enmST_Return_Period)
    End Sub

    Private Sub m_PartA_FinancialYearChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PartA.FinancialYearChanged
        ' The new year goes to the parts first, and then the schema is worked out from it.
        ApplyFinancialYear()
        UpdateSchema()
    End Sub

    Private Sub m_PartA_ConstitutionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PartA.ConstitutionChanged
        ' Only the constitution text and the One Person Company state decide the unit period.
        UpdateReturnUnitPeriod()
    End Sub
#End Region

#Region " Periods and schema "
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Nothing happens unless the value changes. The period is pushed to the parts and the
            ' schema worked out again before PropertyChanged, so listeners find the parts already
            ' updated.
            If m_ReturnPeriod <> value Then
                m_ReturnPeriod = value
                ApplyReturnPeriod()
                UpdateSchema()
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Monthly (six columns) or HalfYearly (the quarterly payers' columns). Worked out from the
    ''' constitution by UpdateReturnUnitPeriod.
    ''' </summary>
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Only a real change pushes the unit period to the parts and raises the event. That is
            ' why MakeLinkAmongCalculators calls ApplyReturnUnitPeriod itself.
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                ApplyReturnUnitPeriod()
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnUnitPeriod"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Individuals, proprietors and partnerships (LLPs and firms) pay quarterly; a One Person
    ''' Company with more than 50 lakh in the previous year and everybody else pay monthly.
    ''' </summary>
    Private Sub UpdateReturnUnitPeriod()
        ' Without PartA the unit period stays as it is. The value is set through the property, so
        ' the parts get it only if it changes.
        If PartA Is Nothing Then Exit Sub
        Select Case PartA.Constitution
            Case Cons_ProprietorshipIndividual_Old, Cons_ProprietorshipIndividual_New
                ' Example: a proprietorship text with the state UNCHECKED,
                ' CHECKED_TRUE_BELOW_50_LAKH, NOTONEPERSON or YEARNOTAPPLICABLE gives HalfYearly.
                ' Only CHECKED_TRUE_EXCEEDS_50_LAKH gives Monthly.
                If _OnePersonCompanyCheck = enmOnePersonCompanyCheck.CHECKED_TRUE_EXCEEDS_50_LAKH Then
                    ReturnUnitPeriod = enReturnUnitPeriod.Monthly
                Else
                    ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly
                End If
            Case Cons_LimitedLiabilityPartnership_Old, Cons_LimitedLiabilityPartnership_New, "A Firm"
                ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly
            ' Every other text, the PleaseSelect entry and an empty constitution included, gives
            ' Monthly. For these constitutions the One Person Company state has no effect.
            Case Else
                ReturnUnitPeriod = enReturnUnitPeriod.Monthly
        End Select
    End Sub

    ''' <summary>
    ''' Read-only, so the XML serializer does not write it. UpdateSchema works it out again from the
    ''' period and year after a load.
    ''' </summary>
    Public ReadOnly Property SchemaVersion() As enmSchemaVersions
        Get
            Return m_SchemaVersion
        End Get
    End Property

    <XmlIgnore()> Public ReadOnly Property PartI_OldVisible() As Boolean
        Get
            Return m_PartI_OldVisible
        End Get
    End Property

    <XmlIgnore()> Public ReadOnly Property PartI_NewVisible() As Boolean
        Get
            Return m_PartI_NewVisible
        End Get
    End Property

    ''' <summary>
    ''' The e-filing schema of a return period in a financial year (the year's first four
    ''' digits): July-September 2012-13 THREE; from October 2012 to September 2015 FOUR
    ''' (no Swachh Bharat cess); October 2015-March 2016 FIVE (Swachh Bharat cess); from
    ''' April 2016 (Krishi Kalyan cess) SIX, SEVEN, EIGHT for the next half-years, NINE after.
    ''' </summary>
    Public Shared Function GetSchemaVersion(ByVal Period As enmST_Return_Period, ByVal FinancialYear As String) As enmSchemaVersions
        ' July-September 2012-13 gives THREE whatever the year text is. Select and any other
        ' period give UNKNOWN.
        If Period = enmST_Return_Period.July_September2012_13 Then Return enmSchemaVersions.THREE
        If Period <> enmST_Return_Period.April_September AndAlso Period <> enmST_Return_Period.October_March Then Return enmSchemaVersions.UNKNOWN
        ' A year that is empty, shorter than four characters, or not numeric in its first four
        ' characters gives UNKNOWN. The text is trimmed before it is cut.
        If String.IsNullOrEmpty(FinancialYear) OrElse FinancialYear.Trim.Length < 4 OrElse Not IsNumeric(FinancialYear.Trim.Substring(0, 4)) Then Return enmSchemaVersions.UNKNOWN
        ' Half-years counted from April 2012: 0 = April-September 2012, 1 = October 2012-March 2013 ...
        Dim HalfYear As Integer = (CInt(FinancialYear.Trim.Substring(0, 4)) - 2012) * 2 + If(Period = enmST_Return_Period.October_March, 1, 0)
        Select Case HalfYear
            Case Is < 1
                Return enmSchemaVersions.UNKNOWN
            Case Is < 7
                Return enmSchemaVersions.FOUR
            Case 7
                Return enmSchemaVersions.FIVE
            Case 8
                Return enmSchemaVersions.SIX
            Case 9
                Return enmSchemaVersions.SEVEN
            Case 10
                Return enmSchemaVersions.EIGHT
            Case Else
                Return enmSchemaVersions.NINE
        End Select
    End Function

    ''' <summary>
    ''' Works the schema version out of the return period and financial year, and passes it to
    ''' the parts that check against it; shows the old or the new Part I layout.
    ''' </summary>
    Public Sub UpdateSchema()
        ' PropertyChanged for SchemaVersion is raised only when the schema changes.
        Dim Schema As enmSchemaVersions = GetSchemaVersion(m_ReturnPeriod, Me.FinancialYear)
        If m_SchemaVersion <> Schema Then
            m_SchemaVersion = Schema
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SchemaVersion"))
        End If
        ' The test uses the enum's numeric order, so SIX and every later version must keep values
        ' at or above SIX's.
        Dim NewVisible As Boolean = (m_SchemaVersion >= enmSchemaVersions.SIX)
        ' The second test catches both flags being equal, so after this step the two flags are
        ' always opposite and both events fire together.
        If m_PartI_NewVisible <> NewVisible OrElse m_PartI_OldVisible = NewVisible Then
            m_PartI_NewVisible = NewVisible
            m_PartI_OldVisible = Not NewVisible
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartI_OldVisible"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PartI_NewVisible"))
        End If
        ' Parts H, I12 and J get the schema on every call, changed or not.
        If PartH IsNot Nothing Then PartH.SchemaVersion = m_SchemaVersion
        If PartI12 IsNot Nothing Then PartI12.SchemaVersion = m_SchemaVersion
        If PartJ IsNot Nothing Then PartJ.SchemaVersion = m_SchemaVersion
    End Sub

    Private Sub ApplyReturnPeriod()
        If PartA IsNot Nothing Then
            ' Part A's text is changed only when it differs, which keeps Part A's change event
            ' from firing back into m_PartA_ReturnPeriodChanged. Parts C, E, I12 and J get no
            ' period here.
            Dim Item As clsAcesListItem = ReturnPeriodList.FirstOrDefault(Function(i) i.ValueItem = m_ReturnPeriod)
            If Item IsNot Nothing AndAlso PartA.ReturnPeriod <> Item.DisplayItem Then PartA.ReturnPeriod = Item.DisplayItem
        End If
        If _ColumnHeadings IsNot Nothing Then _ColumnHeadings.ReturnPeriod = m_ReturnPeriod
        For Each Item As clsServicePart In ServicePartsReady()
            Item.ReturnPeriod = m_ReturnPeriod
            Item.ProviderCalculator.ReturnPeriod = m_ReturnPeriod
            Item.ReceiverCalculator.ReturnPeriod = m_ReturnPeriod
        Next
        If PartD IsNot Nothing Then PartD.ReturnPeriod = m_ReturnPeriod
        If PartF IsNot Nothing Then PartF.ReturnPeriod = m_ReturnPeriod
        If PartG IsNot Nothing Then PartG.ReturnPeriod = m_ReturnPeriod
        ' Part H and the interest and penalty finders take the period through a member called
        ' Return_Period rather than ReturnPeriod.
        If PartH IsNot Nothing Then PartH.Return_Period = m_ReturnPeriod
        If PartI31 IsNot Nothing Then PartI31.ReturnPeriod = m_ReturnPeriod
        If PartI32 IsNot Nothing Then PartI32.ReturnPeriod = m_ReturnPeriod
        If PartI33 IsNot Nothing Then PartI33.ReturnPeriod = m_ReturnPeriod
        If PartK IsNot Nothing Then PartK.ReturnPeriod = m_ReturnPeriod
        If m_LateFeeFinder IsNot Nothing Then m_LateFeeFinder.ReturnPeriod = m_ReturnPeriod
        If m_InterestFinder IsNot Nothing Then m_InterestFinder.Return_Period = m_ReturnPeriod
        If m_PenaltyFinder IsNot Nothing Then m_PenaltyFinder.Return_Period = m_ReturnPeriod
    End Sub

    Private Sub ApplyReturnUnitPeriod()
        ' The unit period goes to the headings, each ready service part with both its calculators,
        ' Parts D, F, G, H, I12, I31, I32 and K, and the three finders. Parts C, E and J get none.
        If _ColumnHeadings IsNot Nothing Then _ColumnHeadings.ReturnUnitPeriod = m_ReturnUnitPeriod
        For Each Item As clsServicePart In ServicePartsReady()
            Item.ReturnUnitPeriod = m_ReturnUnitPeriod
            Item.ProviderCalculator.ReturnUnitPeriod = m_ReturnUnitPeriod
            Item.ReceiverCalculator.ReturnUnitPeriod = m_ReturnUnitPeriod
        Next
        If PartD IsNot Nothing Then PartD.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartF IsNot Nothing Then PartF.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartG IsNot Nothing Then PartG.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartH IsNot Nothing Then PartH.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartI12 IsNot Nothing Then PartI12.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartI31 IsNot Nothing Then PartI31.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartI32 IsNot Nothing Then PartI32.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartI33 IsNot Nothing Then PartI33.ReturnUnitPeriod = m_ReturnUnitPeriod
        If PartK IsNot Nothing Then PartK.ReturnUnitPeriod = m_ReturnUnitPeriod
        If m_LateFeeFinder IsNot Nothing Then m_LateFeeFinder.ReturnUnitPeriod = m_ReturnUnitPeriod
        If m_InterestFinder IsNot Nothing Then m_InterestFinder.ReturnUnitPeriod = m_ReturnUnitPeriod
        If m_PenaltyFinder IsNot Nothing Then m_PenaltyFinder.ReturnUnitPeriod = m_ReturnUnitPeriod
    End Sub

    Private Sub ApplyFinancialYear()
        ' Without PartA the year is "". That empty text still goes to the service parts and Part
        ' K, while the finders are skipped.
        Dim Year As String = Me.FinancialYear
        For Each Item As clsServicePart In ServicePartsReady()
            Item.FinancialYear = Year
        Next
        If PartK IsNot Nothing Then PartK.FinancialYear = Year
        If PartA Is Nothing Then Exit Sub
        ' The finders take the year's first four digits.
        If m_LateFeeFinder IsNot Nothing Then m_LateFeeFinder.FinancialYear = PartA.getStartingFinancialYear
        If m_InterestFinder IsNot Nothing Then m_InterestFinder.FinancialYear = PartA.getStartingFinancialYear
        If m_PenaltyFinder IsNot Nothing Then m_PenaltyFinder.FinancialYear = PartA.getStartingFinancialYear
    End Sub
#End Region

#Region " Totals "
    ''' <summary>
    ''' Adds up, column by column, what every service's provider and receiver calculators make
    ''' payable (service tax, education cess, SHE cess, Swachh Bharat cess, Krishi Kalyan cess)
    ''' and hands the rows to Parts D, E and F, which check the amounts paid against them.
    ''' </summary>
    Public Sub CalculateTotalServicePayable()
        Try
            ' A single scratch Row is reused for every call. Each Total... call fills Row, and
            ' AddRow adds its six columns into the matching total. The sums are right only while
            ' every Total... call sets all six columns of Row. Example: provider service tax in
            ' the first column of 100, receiver 50, and a second service's provider 30 give
            ' STRow.FirstColumn = 180.
            Dim STRow As New clsReturnRow, EduRow As New clsReturnRow, SHERow As New clsReturnRow
            Dim SBRow As New clsReturnRow, KKRow As New clsReturnRow
            Dim Row As New clsReturnRow
            For Each Item As clsServicePart In ServicePartsReady()
                Item.ProviderCalculator.TotalServiceTaxPayable(Row) : AddRow(STRow, Row)
                Item.ReceiverCalculator.TotalServiceTaxPayable(Row) : AddRow(STRow, Row)
                Item.ProviderCalculator.TotalEduCessTaxPayable(Row) : AddRow(EduRow, Row)
                Item.ReceiverCalculator.TotalEduCessTaxPayable(Row) : AddRow(EduRow, Row)
                Item.ProviderCalculator.TotalSHECessTaxPayable(Row) : AddRow(SHERow, Row)
                Item.ReceiverCalculator.TotalSHECessTaxPayable(Row) : AddRow(SHERow, Row)
                Item.ProviderCalculator.TotalSBCessPayable(Row) : AddRow(SBRow, Row)
                Item.ReceiverCalculator.TotalSBCessPayable(Row) : AddRow(SBRow, Row)
                Item.ProviderCalculator.TotalKrishiKalyanCessPayable(Row) : AddRow(KKRow, Row)
                Item.ReceiverCalculator.TotalKrishiKalyanCessPayable(Row) : AddRow(KKRow, Row)
            Next
            ' The fields are replaced only after the loop finishes. An exception inside the loop
            ' therefore leaves every earlier total as it was.
            m_ServiceTaxPayableTotalRow = STRow
            m_EduCessPayableTotalRow = EduRow
            m_SHECessPayableTotalRow = SHERow
            m_SwachhCessPayableTotalRow = SBRow
            m_KrishiKalyanCessPayableTotalRow = KKRow
            m_TotalServiceTaxPayable = STRow.TotalColumn
            m_TotalEduCessPayable = EduRow.TotalColumn
            m_TotalSHECessPayable = SHERow.TotalColumn
            m_TotalSwachhCessPayable = SBRow.TotalColumn
            m_TotalKrishiKalyanCessPayable = KKRow.TotalColumn

            ' Part D gets the service tax, Swachh Bharat and Krishi Kalyan rows, Part E the
            ' education cess row, and Part F the SHE cess row. A part that is Nothing is skipped.
            If PartD IsNot Nothing Then
                PartD.ServiceTaxPayableTotalRow = STRow.Copy
                PartD.SBCessPayableTotalRow = SBRow.Copy
                PartD.KrishiCessPayableTotalRow = KKRow.Copy
            End If
            If PartE IsNot Nothing Then PartE.EduCessPayableTotalRow = EduRow.Copy
            If PartF IsNot Nothing Then PartF.SHECessPayableTotalRow = SHERow.Copy
        Catch ex As Exception
            ' Outside a debugger the exception is swallowed silently and the caller gets no sign
            ' of it.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "CalculateTotalServicePayable ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Shared Sub AddRow(ByVal Total As clsReturnRow, ByVal Row As clsReturnRow)
        ' The six columns of Row are passed to Total's Add; Row itself is only read.
        Total.Add(Row.FirstColumn, Row.SecondColumn, Row.ThirdColumn, Row.FourthColumn, Row.FifthColumn, Row.SixthColumn)
    End Sub

    ''' <summary>
    ''' All cash payments, column by column (D1+DA1+DB1+E1+F1 and the cash rows of G), into Part
    ''' H's TotalCashPaymentsRow, for Part H to check the challans of H1 against. The finder also
    ''' does it by itself whenever a cash row of D, E or F changes.
    ''' </summary>
    Public Sub CalculateTotalCashPaymentsManually()
        Try
            ' Without Part H there is nothing to check, so nothing is worked out.
            If PartH Is Nothing Then Exit Sub
            ' The finder is built here only if missing, with the parts present at that moment.
            ' MakeLinkAmongCalculators always builds it again, so it holds the current parts.
            If _TotalCashPaymentFinder Is Nothing Then _TotalCashPaymentFinder = New clsTotalCashPaymentFinder(PartD, PartE, PartF, PartG, PartH)
            _TotalCashPaymentFinder.FindTotalCashPayments()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "CalculateTotalCashPaymentsManually ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>H1: one challan row per period with cash paid, from the cash payments of D to G.</summary>
    Public Sub AutoFillHChallans()
        If PartH Is Nothing Then Exit Sub
        ' The cash totals are refreshed first, so Part H builds its challans from the current sums
        ' of D to G.
        CalculateTotalCashPaymentsManually()
        PartH.AutoFillHChallans()
    End Sub

    ''' <summary>
    ''' H2: one source document row per payment entry and period with an amount; the entry's
    ''' name gives its row (D3_..., DA4_1_..., G10_...) in Part D, E, F or G.
    ''' </summary>
    Public Sub AutoFillHDocuments()
        If PartH Is Nothing Then Exit Sub
        Dim EntryRows As New List(Of KeyValuePair(Of enmHDocumentsPayEntry, clsReturnRow))
        ' The entries are taken in the enum's value order, and EntryRows keeps that order for Part
        ' H.
        For Each Entry As enmHDocumentsPayEntry In [Enum].GetValues(GetType(enmHDocumentsPayEntry))
            ' Examples: "DA4_1_Cash" gives "DA" and "4_1", so RowName "DA4_1". "G10_X" gives
            ' "G10". A name whose part after the digits does not begin with a letter, or a prefix
            ' other than D, DA, DB, E, F or G, is skipped.
            Dim Match = System.Text.RegularExpressions.Regex.Match(Entry.ToString, "^([A-Z]+)(\d+(?:_\d+)?)_[A-Za-z]")
            If Not Match.Success Then Continue For
            Dim Part As Object = Nothing
            Select Case Match.Groups(1).Value
                Case "D", "DA", "DB" : Part = PartD
                Case "E" : Part = PartE
                Case "F" : Part = PartF
                Case "G" : Part = PartG
            End Select
            If Part Is Nothing Then Continue For
            Dim RowName As String = Match.Groups(1).Value & Match.Groups(2).Value
            Try
                Dim Row As New clsReturnRow
                ' The six columns are read by name at run time, from RowName with _First to
                ' _Sixth. Only a missing member is caught. Any other error, such as a value CDbl
                ' cannot convert, leaves the method.
                Row.Reset(CDbl(CallByName(Part, RowName & "_First", CallType.Get)), CDbl(CallByName(Part, RowName & "_Second", CallType.Get)),
                          CDbl(CallByName(Part, RowName & "_Third", CallType.Get)), CDbl(CallByName(Part, RowName & "_Fourth", CallType.Get)),
                          CDbl(CallByName(Part, RowName & "_Fifth", CallType.Get)), CDbl(CallByName(Part, RowName & "_Sixth", CallType.Get)))
                EntryRows.Add(New KeyValuePair(Of enmHDocumentsPayEntry, clsReturnRow)(Entry, Row))
            Catch ex As MissingMemberException
                ' A row the part does not have (not in this return's form) gives no documents.
            End Try
        Next
        ' Part H receives every entry that has all six properties, including rows whose columns
        ' are all zero.
        PartH.AutoFillHDocuments(EntryRows)
    End Sub

#End Region

#Region " CENVAT rows carried between parts "
    ''' <summary>Credit of Part I 3.1 utilised towards education cess goes to Part I 3.2.</summary>
    Friend Sub TransferUtilizedEduCessCenvatRowToI32()
        ' Both parts must exist. The row is built fresh from I3_3_2's six columns on each call, so
        ' Part I 3.2 gets a new object.
        If PartI31 Is Nothing OrElse PartI32 Is Nothing Then Exit Sub
        Dim Row As New clsReturnRow
        Row.Reset(PartI31.I3_3_2_First, PartI31.I3_3_2_Second, PartI31.I3_3_2_Third, PartI31.I3_3_2_Fourth, PartI31.I3_3_2_Fifth, PartI31.I3_3_2_Sixth)
        PartI32.UtilizedSectionCenvatCreditEduCessRow = Row
    End Sub

    ''' <summary>Credit of Part I 3.1 utilised towards SHE cess goes to Part I 3.3.</summary>
    Friend Sub TransferUtilizedSHECessCenvatRowToI33()
        ' Same as the education cess carry, using I3_3_3's six columns for Part I 3.3.
        If PartI31 Is Nothing OrElse PartI33 Is Nothing Then Exit Sub
        Dim Row As New clsReturnRow
        Row.Reset(PartI31.I3_3_3_First, PartI31.I3_3_3_Second, PartI31.I3_3_3_Third, PartI31.I3_3_3_Fourth, PartI31.I3_3_3_Fifth, PartI31.I3_3_3_Sixth)
        PartI33.UtilizedCenvatCreditSHECessRow = Row
    End Sub

    ''' <summary>Service tax paid by CENVAT credit (D2) is what Part I 3.1 checks its utilisation against.</summary>
    Private Sub m_PartD_STCenvatCreditChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PartD.STCenvatCreditChanged
        ' MakeLinkAmongCalculators also calls this handler directly with EventArgs.Empty. The
        ' sender is ignored and the current PartD is read, so a direct call gives the same result
        ' as the event.
        If PartD Is Nothing OrElse PartI31 Is Nothing Then Exit Sub
        Dim Row As New clsReturnRow
        Row.Reset(PartD.D2_First, PartD.D2_Second, PartD.D2_Third, PartD.D2_Fourth, PartD.D2_Fifth, PartD.D2_Sixth)
        PartI31.PaidSectionCenvatCreditServiceTaxTotal = Row
    End Sub

    ''' <summary>Education cess paid by CENVAT credit (E2) goes to Part I 3.2.</summary>
    Private Sub m_PartE_EduCessCenvatCreditChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PartE.EduCessCenvatCreditChanged
        ' Called directly by MakeLinkAmongCalculators as well. Both parts must exist, and E2's six
        ' columns go to Part I 3.2.
        If PartE Is Nothing OrElse PartI32 Is Nothing Then Exit Sub
        Dim Row As New clsReturnRow
        Row.Reset(PartE.E2_First, PartE.E2_Second, PartE.E2_Third, PartE.E2_Fourth, PartE.E2_Fifth, PartE.E2_Sixth)
        PartI32.PaidSectionCenvatCreditEduCessTotal = Row
    End Sub

    ''' <summary>SHE cess paid by CENVAT credit (F2) goes to Part I 3.3.</summary>
    Private Sub m_PartF_SHECessCenvatCreditChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PartF.SHECessCenvatCreditChanged
        ' Called directly by MakeLinkAmongCalculators as well. Both parts must exist, and F2's six
        ' columns go to Part I 3.3.
        If PartF Is Nothing OrElse PartI33 Is Nothing Then Exit Sub
        Dim Row As New clsReturnRow
        Row.Reset(PartF.F2_First, PartF.F2_Second, PartF.F2_Third, PartF.F2_Fourth, PartF.F2_Fifth, PartF.F2_Sixth)
        PartI33.PaidSectionCenvatCreditSHECessTotal = Row
    End Sub

    ''' <summary>The finders ask for the Part G they fill their amounts into.</summary>
    Private Sub m_LateFeeFinder_PartGObjectNeeded(ByVal sender As Object, ByVal e As EventArgs) Handles m_LateFeeFinder.PartGObjectNeeded
        ' The current PartG is handed over at the moment of asking. Before InitNew or a load has
        ' created the parts, that is Nothing.
        m_LateFeeFinder.setclsPartG(Me.PartG)
    End Sub

    Private Sub m_InterestFinder_PartGObjectNeeded(ByVal sender As Object, ByVal e As EventArgs) Handles m_InterestFinder.PartGObjectNeeded
        m_InterestFinder.setclsPartG(Me.PartG)
    End Sub

    Private Sub m_PenaltyFinder_PartGObjectNeeded(ByVal sender As Object, ByVal e As EventArgs) Handles m_PenaltyFinder.PartGObjectNeeded
        m_PenaltyFinder.setclsPartG(Me.PartG)
    End Sub
#End Region

#Region " After a new return or a load "
    ''' <summary>
    ''' Joins the service list's events to the return. They are joined here, after a new return
    ''' is made or a file is read, and not while the loader fills the list.
    ''' </summary>
    Friend Sub RecreateCalculatorsRowEventHandlers()
        If m_ServicePart Is Nothing Then m_ServicePart = New BindingList(Of clsServicePart)
        ' Removing before adding means repeated calls leave exactly one subscription of each
        ' handler. RemoveHandler does nothing when no subscription exists, so the first call is
        ' unaffected.
        RemoveHandler m_ServicePart.AddingNew, AddressOf m_ServicePart_AddingNew
        RemoveHandler m_ServicePart.ListChanged, AddressOf ServicePart_ListChanged
        AddHandler m_ServicePart.AddingNew, AddressOf m_ServicePart_AddingNew
        AddHandler m_ServicePart.ListChanged, AddressOf ServicePart_ListChanged
    End Sub

    ''' <summary>
    ''' Creates the late fee, interest and penalty finders and gives the period, unit period,
    ''' year and AutoCalc flags to every part and calculator; then carries the rows that pass
    ''' between parts and works the totals out again.
    ''' </summary>
    Friend Sub MakeLinkAmongCalculators()
        Try
            ' Only missing objects are created. A loaded return keeps the finders, headings and
            ' challan list that New made.
            If m_LateFeeFinder Is Nothing Then m_LateFeeFinder = New clsLateFeeCalculator
            If m_InterestFinder Is Nothing Then m_InterestFinder = New clsInterestFinder
            If m_PenaltyFinder Is Nothing Then m_PenaltyFinder = New clsPenaltyFinder
            If _ColumnHeadings Is Nothing Then _ColumnHeadings = New clsColumnHeadings
            If m_ChallanGAR7 Is Nothing Then m_ChallanGAR7 = New List(Of clsChallanGAR7)
            ' The cash payment finder is always built again so it holds the parts present now,
            ' after a load or InitNew.
            _TotalCashPaymentFinder = New clsTotalCashPaymentFinder(PartD, PartE, PartF, PartG, PartH)

            ' The unit period is worked out first. The three Apply calls then push period, unit
            ' period and year unconditionally, because the setters push only on a change and
            ' freshly created or loaded parts may not have received the values yet.
            UpdateReturnUnitPeriod()
            ApplyReturnPeriod()
            ApplyReturnUnitPeriod()
            ApplyFinancialYear()
            ' The headings are changed after they have received the period and unit period above.
            _ColumnHeadings.ChangeHeaders()

            For Each Item As clsServicePart In ServicePartsReady()
                With Item
                    ' Every calculator's reverse charge and abatement AutoCalc is set to False,
                    ' whatever the return's own two flags hold. The other flags are copied from
                    ' the return, including to parts created during a load.
                    .ProviderCalculator.AutoCalcReverseCharge = False
                    .ReceiverCalculator.AutoCalcReverseCharge = False
                    .ProviderCalculator.AutoCalcAbatement = False
                    .ReceiverCalculator.AutoCalcAbatement = False
                    .ProviderCalculator.AutoCalcSTPayable = Me.AutoCalcSTPayable
                    .ReceiverCalculator.AutoCalcSTPayable = Me.AutoCalcSTPayable
                    .ProviderCalculator.AutoCalcEduCessPayable = Me.AutoCalcEduCessPayable
                    .ReceiverCalculator.AutoCalcEduCessPayable = Me.AutoCalcEduCessPayable
                    .ProviderCalculator.AutoCalcSHECPayable = Me.AutoCalcSHECPayable
                    .ReceiverCalculator.AutoCalcSHECPayable = Me.AutoCalcSHECPayable
                    .ProviderCalculator.AutoCalcSBCessPayable = Me.AutoCalcSBCessPayable
                    .ReceiverCalculator.AutoCalcSBCessPayable = Me.AutoCalcSBCessPayable
                    .ProviderCalculator.AutoCalcKrishiKalyanPayable = Me.AutoCalcKrishiKalyanPayable
                    .ReceiverCalculator.AutoCalcKrishiKalyanPayable = Me.AutoCalcKrishiKalyanPayable
                    .ProviderCalculator.UseAdvaloremPercentInReverseChargeCalculation = Me.UseAdvaloremPercentInReverseChargeCalculation
                    .ReceiverCalculator.UseAdvaloremPercentInReverseChargeCalculation = Me.UseAdvaloremPercentInReverseChargeCalculation
                End With
            Next
            ' The schema is worked out after the year has reached the parts and before the carried
            ' rows, so Parts H, I12 and J have the current schema.
            UpdateSchema()

            ' Part I 3.1's utilised rows go on to I 3.2 and I 3.3. Then D2, E2 and F2 go to Part
            ' I. Cash totals come last, after Parts D, E and F have received their payable rows
            ' from CalculateTotalServicePayable.
            TransferUtilizedEduCessCenvatRowToI32()
            TransferUtilizedSHECessCenvatRowToI33()
            m_PartD_STCenvatCreditChanged(PartD, EventArgs.Empty)
            m_PartE_EduCessCenvatCreditChanged(PartE, EventArgs.Empty)
            m_PartF_SHECessCenvatCreditChanged(PartF, EventArgs.Empty)
            CalculateTotalServicePayable()
            CalculateTotalCashPaymentsManually()
        Catch ex As Exception
            ' Outside a debugger the exception is swallowed, and every step after the failing one
            ' is skipped.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "MakeLinkAmongCalculators ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reading a file adds the saved A10.5/A10.6 entries to the lists a service part fills
    ''' itself, so an entry can stand twice; the second copy of each goes.
    ''' </summary>
    Friend Sub DeleteDuplicatesInA10_5andA10_6List()
        If m_ServicePart Is Nothing Then Exit Sub
        ' Null service parts and null lists are skipped. Both A10.5 and A10.6 lists of each
        ' service part are treated alike.
        For Each Item As clsServicePart In m_ServicePart
            If Item Is Nothing Then Continue For
            For Each List As IList(Of String) In New IList(Of String)() {Item.A10_5List, Item.A10_6List}
                If List Is Nothing Then Continue For
                ' The loop runs from the end so that RemoveAt never shifts an index still to be
                ' visited. IndexOf finds the first copy, so the first copy of each text stays.
                ' Example: {"a","b","a","b"} loses index 3, then index 2, leaving {"a","b"}.
                For i As Integer = List.Count - 1 To 1 Step -1
                    If List.IndexOf(List(i)) < i Then List.RemoveAt(i)
                Next
            Next
        Next
    End Sub
#End Region

End Class
