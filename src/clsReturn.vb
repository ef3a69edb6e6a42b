' Holds the per-part objects of a service tax return, with shared lookup lists, calculation flags,
' payable totals and tool-version constants, and writes the return out as a version 5 XML file.
' V5_Fill_AllClassesAndGenerateXml builds a V5.ACES graph under one RETURN root and has
' V5_fill_HEADERDATA fill the header from Part A. It then copies values from ServicePart and Parts
' C to K into the matching schema objects through their V5_get members. The finished graph is
' serialized to a file named from the output folder, STC number and current time, Explorer is
' opened on it, and a message box reports the result. Any failure, including one rethrown by the
' header step, reaches the function's catch, which shows an error box and returns False.
Option Strict Off

Imports EvsaTia.Extentions

Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable()>
Partial Public Class clsReturn
    Inherits Object

    Implements INotifyPropertyChanged

#Region "A. Reload sequence for OnePersonCompany"
    Dim _OnePersonCompanyCheck As enmOnePersonCompanyCheck
    Private m_FileBefOnePersStateChange As List(Of String)
    Private m_AppDataFileBefOnePStateChange As List(Of String)
    Private m_OnceSerialized As Boolean
#End Region

    ''' <summary>
    ''' The _Old texts and the _New texts, which carry the One Person Company and Partnership
    ''' wording, map to the same constitution in the e-filing headers.
    ''' </summary>
    Public Const Cons_ProprietorshipIndividual_Old As String = "Proprietorship/Individual" ' Check and Handle One Person Company State Change
    Public Const Cons_ProprietorshipIndividual_New As String = "Proprietorship/Individual/One Person Company"
    ''' <summary>
    ''' V5_fill_HEADERDATA lists each _Old text and its _New text in the same Case, so a
    ''' PartA.Constitution of "Limited Liability Partnership" and one of "Partnership/Limited
    ''' Liability Partnership" both give LimitedLiabilityPartnership. Changing either text changes
    ''' which saved returns match.
    ''' </summary>
    Public Const Cons_LimitedLiabilityPartnership_Old As String = "Limited Liability Partnership"
    Public Const Cons_LimitedLiabilityPartnership_New As String = "Partnership/Limited Liability Partnership"
#Region "Constitution property and list and New State for SerializeXmlToFileHelper"

#Region " Constitution List "

    ''' <summary>
    ''' Shared, like the other lookup lists below, so a single list serves every clsReturn in the
    ''' process, and a change made through one return is seen by all of them.
    ''' </summary>
    Private Shared m_ConstitutionList As BindingList(Of clsAcesListItem)

#End Region
#Region " V6 Constitution List "

    Private Shared m_V6ConstitutionList As BindingList(Of clsAcesListItem)

#End Region

#End Region
#Region " LargeTaxPayer List - V6 exculsive "
    Private Shared _LargeTaxPayerList As BindingList(Of String)
#End Region

#Region " Return Period List "

    Private Shared m_ReturnPeriodList As BindingList(Of clsAcesListItem)

#End Region

#Region " Payment mode List "

    Private Shared m_PaymentModeList As BindingList(Of clsAcesListItem)

#End Region

    ' Column Headings
    Private _ColumnHeadings As clsColumnHeadings
#Region " Auto Caculations "
    Private m_AutoCalcReverseCharge As Boolean
    Private m_AutoCalcAbatement As Boolean
    Private m_AutoCalcSTPayable As Boolean
    Private m_AutoCalcEduCessPayable As Boolean
    Private m_AutoCalcSHECPayable As Boolean
    Private m_AutoCalcSBCessPayable As Boolean
    Private m_AutoCalcKrishiKalyanPayable As Boolean

#Region " AutoCalc Abatement-Percent and reverse charge Percent"

    Private m_UseAdvaloremPercentInReverseChargeCalculation As Boolean

#End Region

#End Region

#Region " constructors "

#End Region
    Private _ReturnProperty As clsReturnProperty
    Private m_ReturnUnitPeriod As enReturnUnitPeriod

    '//////////////////////////////////////////////////////////////////
    Private m_ReturnPeriod As enmST_Return_Period
    Private m_PaymentMode As enmST_Remittance
    Private m_SchemaVersion As enmSchemaVersions
    Private m_PartI_OldVisible As Boolean
    Private m_PartI_NewVisible As Boolean
#Region " Parts  "

#Region " Part A "
    ' Part A
    Friend WithEvents m_PartA As clsPartA
    Private _A10_1List As BindingList(Of String)
    Private _A10_2List As BindingList(Of String)
    Private _A10_3List As BindingList(Of String)
    Private _A10_4List As BindingList(Of String)
    Private _A11_1List As BindingList(Of String)
    Private _A12_1List As BindingList(Of String)
    Private _A13_1List As BindingList(Of String)
#End Region
#Region " Part B "

    ''' <summary>
    ''' WithEvents, like the part fields below, so any Handles clauses on these fields follow
    ''' whichever object is assigned. Assigning a new object moves the handlers to it, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents m_ServicePart As BindingList(Of clsServicePart)

#End Region
#Region " Part C "

    ' Part C
    Friend WithEvents m_PartC As clsPartC

#End Region
#Region " Part D "
    Friend WithEvents m_PartD As clsPartD

#End Region
#Region " Part E "

    Friend WithEvents m_PartE As clsPartE


#End Region
#Region " Part F "
    Friend WithEvents m_PartF As clsPartF

#End Region
#Region " Part G "

    Friend WithEvents m_PartG As clsPartG

#End Region
    Friend WithEvents _TotalCashPaymentFinder As clsTotalCashPaymentFinder

#Region " Part H "
    ' Part H

    Friend WithEvents m_PartH As clsPartH

#End Region
#Region " Part I1.2 "
    ' Part I1.2
    Friend WithEvents m_PartI12 As clsPartI12


#End Region
#Region " Part I3.1 "
    ' Part I31
    Friend WithEvents m_PartI31 As clsPartI31
#End Region
#Region " Part I3.2  "
    ' Part I32
    Friend WithEvents m_PartI32 As clsPartI32
#End Region
#Region " Part I3.3  "
    ' Part I33
    Friend WithEvents m_PartI33 As clsPartI33
#End Region
#Region " Part J "
    Friend WithEvents m_PartJ As clsPartJ

#End Region
#Region " Part K "
    Friend WithEvents m_PartK As clsPartK

#End Region
#Region " Challan GAR 7 "
    Private m_ChallanGAR7 As List(Of clsChallanGAR7)
#End Region

#End Region
#Region " Current Serv Tax, Time aware-finders "
    ''' <summary>
    ''' Added for Current Serv Tax %
    ''' Can be used in ServiceProvided/ServiceReceived sequence
    ''' and PartC and Penalty calculations - For Total Service Tax Payable
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents m_PenaltyFinder As clsPenaltyFinder
    ''' <summary>
    ''' Added for Current Serv Tax %
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents m_LateFeeFinder As clsLateFeeCalculator
    ''' <summary>
    ''' Added for Current Serv Tax %
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents m_InterestFinder As clsInterestFinder

#End Region

#Region " Current Serv Tax, Time aware-Payable Calculators "
    Private m_ServiceTaxPayableTotalRow As clsReturnRow
    Private m_EduCessPayableTotalRow As clsReturnRow
    Private m_SHECessPayableTotalRow As clsReturnRow
    Private m_SwachhCessPayableTotalRow As clsReturnRow
    Private m_KrishiKalyanCessPayableTotalRow As clsReturnRow

    Private m_TotalServiceTaxPayable As Double
    Private m_TotalEduCessPayable As Double
    Private m_TotalSHECessPayable As Double
    Private m_TotalSwachhCessPayable As Double
    Private m_TotalKrishiKalyanCessPayable As Double
#End Region
#Region " Init flag "

    Private _flag_InitNewCalled As Boolean

#End Region
#Region " Database Reference objects "

    ''' <summary>
    ''' Reference from database row
    ''' </summary>
    ''' <remarks></remarks>
    Dim _AssesseeDatabaseRow As clsAssesseeInfo

    Private _eChallanAssesseSTC As String
    Private _RetFileName As String
#End Region

#Region "Authoritative data - Newly added"
    Private m_FileCtreated As DateTime
    Private m_FileModified As DateTime
#End Region

#Region "Version and Version created"
    Private _Version As String
    Private _CreatedVersion As String
#End Region

#Region " V5 "

    ''' <summary>
    ''' Written into RETURN.ToolVer by V5_Fill_AllClassesAndGenerateXml, so every V5 file declares
    ''' this value as its tool version.
    ''' </summary>
    Public Const V5_ToolVer_Val As String = "5.9"
    Public Const V5_AutoPopulated As String = ""


    Public Const a_ToolVer_Val As String = "5.5"
    Public Const AutoPopulated As String = ""

#Region " V6 "

    Public Const V6_ToolVer_Val As String = "5.10"
    Public Const V6_AutoPopulated As String = ""

#End Region
#Region " All Classes to be populated and Generate xml " '================================================================================================
    ' ==============================================================================================  ACES:
    'ARRAY OF HEADERDATA	
    'ARRAY OF TAXABLESERVICE
    'ELEMENT (OPTIONAL) ADVANCEPAYMENT	
    'ARRAY OF PAIDSERVICE
    'ELEMENT (OPTIONAL) CENVAT	
    'ELEMENT (OPTIONAL) CHALLANSERVICE	
    'CHALACKNO
    'ARRAY OF DISTRIBUTOR	
    ' This should generate each class and parts from Part-A, B.....(PartI12, PartI31....PartK)
    Friend Function V5_Fill_AllClassesAndGenerateXml() As Boolean
        ' Declared outside the Try so the catch can put the path in its error box. It is still
        ' empty if the failure comes before the file name is built.
        Dim xmlPath As String = String.Empty
        Try

            ' '' Declare the required classes
            Dim xmlACES As V5.ACES = New V5.ACES

            ' A single RETURN object is the root for every section below. Each section is built as
            ' its own object and then hung on xRETURN, or on payS, which is reached through
            ' xRETURN.
            Dim xRETURN As V5.RETURN = New V5.RETURN
            ' The return type is fixed to ST3, whatever PartA.ReturnType holds. That text only
            ' decides the original and revised flags in the header.
            xRETURN.ReturnType = V5.RETURNReturnType.ST3
            xRETURN.ToolVer = V5_ToolVer_Val

            '' Set the local ACES object to assign values to this type of xml
            xmlACES.RETURN = xRETURN

            'Part A
            Dim hdr As New V5.HEADERDATA
            ' hdr is a reference, so the values set inside V5_fill_HEADERDATA appear in
            ' xRETURN.HEADERDATA. A failure inside it is rethrown and ends in the catch below.
            V5_fill_HEADERDATA(hdr)
            xRETURN.HEADERDATA = hdr

            'Part B
            Dim xlistTaxableservice As New List(Of V5.TAXABLESERVICE)


            ' Adds one TAXABLESERVICE per service part, in list order. If ServicePart is empty the
            ' loop is skipped and the schema receives an empty array, not Nothing.
            For Each itemService As clsServicePart In Me.ServicePart
                'So BOUND return object (local data class- ServicePart) to this Xml-binding object called "TAXABLESERVICE"
                Dim xobjTaxableService As New V5.TAXABLESERVICE
                With xobjTaxableService
                    .ServiceProvided = itemService.Code

                    'PayableService
                    Dim _payS As New V5.PAYABLESERVICE
                    With _payS
                        .SUBCLAUSENUMBER = itemService.SubClause
                        ' Sub clause blank
                        If .SUBCLAUSENUMBER.Trim.Equals("-") Then
                            .SUBCLAUSENUMBER = ""
                        End If
                        ' The rule 68 reverse-charge flags and percentages, the exemption and
                        ' abatement notifications, and the provisional assessment details all come
                        ' ready-made from the service part's V5_get members. Nothing is computed
                        ' here.
                        .SERVICEPROVIDERRULE68FLG = itemService.V5_getProviderUnder68_1
                        .SERVICEPROVIDERRULE68PARTIALFLG = itemService.V5_getProviderPartialReverse
                        .SERVICEPROVIDERRULE68PERCENT = itemService.V5_getProviderPercentage
                        .SERVICERECIEVERRULE68FLG = itemService.V5_getReceiverUnder68_1
                        .SERVICERECIEVERRULE68PARTIALFLG = itemService.V5_getReceiverPartialReverse
                        .SERVICERECIEVERRULE68PERCENT = itemService.V5_getReceiverPercentage

                        .BENEFITEXEMPTIONNOTIFICATION = itemService.V5_getBenefitExcemption
                        .NOTIFICATIONNUMBERS = itemService.V5_getExemptionNotifications

                        .ABATEMENTCLAIMEDNOTIFICATION = itemService.V5_getAbatementClaimed
                        .NOTIFICATIONABTNUMBERS = itemService.V5_getAbatementNotifications

                        .PROVISIONALLYASSESSED = itemService.V5_getProvisionallyAssessed
                        .PAORDERNOS = itemService.V5_getProvisionalAssOrder


                        Dim xobjProvider As New V5.SERVICEPROVIDER
                        With xobjProvider
                            ' Provider and receiver amounts come from two separate calculators on
                            ' the service part, and each is wrapped in its own schema element
                            ' before being attached.
                            .SERVICETAXPAYABLE = itemService.ProviderCalculator.V5_get_ServiceTaxPayable
                        End With
                        ' Assign oblect to xmlobject (or classes with [xmlattributes/Elements]
                        .SERVICEPROVIDER = xobjProvider

                        Dim xobjReceipt As New V5.SERVICERECEPIENT
                        With xobjReceipt
                            .SERVICETAXPAYABLERECEPIENT = itemService.ReceiverCalculator.V5_get_ServiceTaxReceivable
                        End With
                        .SERVICERECEPIENT = xobjReceipt
                    End With
                    .PAYABLESERVICE = _payS
                End With
                xlistTaxableservice.Add(xobjTaxableService)

            Next

            ' Convert the list to array and pass it to the collection of this xml-bind entity
            xRETURN.TAXABLESERVICES = xlistTaxableservice.ToArray

            'Part C
            Dim advPayment As New V5.ADVANCEPAYMENT
            With advPayment
                ' The Part C advance deposits for service tax and the three cesses, plus the
                ' challan list, come straight from PartC's V5_get members.
                .ADVANCEPAYMENTAMOUNTDEPOSITEDS = Me.PartC.V5_getServiceTaxDepositedInAdvance
                .ADVANCESBCCESSPAYMENTAMOUNTDEPOSITEDS = Me.PartC.V5_getSBCessDepositedInAdvance
                .ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS = Me.PartC.V5_getEduCessDepositedInAdvance
                .ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS = Me.PartC.V5_getSHECessDepositedInAdvance

                .ADVANCEPAYMENTCHALLANNUMBERS = Me.PartC.V5_getChallanNosAndAmounts

            End With
            xRETURN.ADVANCEPAYMENT = advPayment

            'Part D + PartE
            Dim payS As New V5.PAIDSERVICE
            ' payS is attached before it is filled. Because it is a reference, the STPAID, cess
            ' and other-amount objects assigned to it below still appear in xRETURN.
            xRETURN.PAIDSERVICE = payS


            Dim Std As New V5.STPAID
            With Std
                .CASHS = Me.PartD.V5_getServiceTaxPaidInCash
                .CENVATCRS = Me.PartD.V5_getServiceTaxPaidByCenvatCredit
                .TAXRULESIXONEAS = Me.PartD.V5_getTaxRuleSixOneAs
                .RULE63EXCESSPAIDEARLIERADJS = Me.PartD.V5_getExcessPaidEarlierAdjusts6_3
                .RULE64AEXCESSPAIDEARLIERADJS = Me.PartD.V5_getExcessPaidEarlierAdjusts4A
                .RULE64CEXCESSPAIDEARLIERADJS = Me.PartD.V5_getExcessPaidEarlierAdjusts4C
                .BOOK_GOVT_DEPT_ADJS = Me.PartD.V5_getBookGovtDeptAdjs
                .TOTALTAXPAIDS = Me.PartD.V5_getTotalTaxPaids
            End With
            payS.STPAID = Std


            ' The SBC cess paid figures also come from PartD, through its SBCess members, and not
            ' from a separate part.
            Dim SBStd As New V5.SBCCESSPAID
            With SBStd

                .CASHS = Me.PartD.V5_getSBCessPaidInCash
                .TAXRULESIXONEAS = Me.PartD.V5_getSBCessTaxRule61As
                .RULE63EXCESSPAIDEARLIERADJS = Me.PartD.V5_getSBCessRule63ExcessPaidEarly
                .RULE64AEXCESSPAIDEARLIERADJS = Me.PartD.V5_getSBCessRule64AExcessPaidEarly
                .BOOK_GOVT_DEPT_ADJS = Me.PartD.V5_getSBCessBookGovtDeptAdjs
                .TOTALTAXPAIDS = Me.PartD.V5_getSBCessTotalTaxPaids

            End With
            payS.SBCCESSPAID = SBStd

            'PartE
            Dim EduStd As New V5.EDCESSPAID
            ' Education cess paid comes from PartE and secondary-higher education cess paid from
            ' PartF. Both use the same set of schema fields as the Part D service tax block.
            With EduStd

                .CASHS = Me.PartE.V5_getEduCessPaidInCash
                .CENVATCRS = Me.PartE.V5_getEduCessPaidByCenvatCredit
                .TAXRULESIXONEAS = Me.PartE.V5_getTaxRuleSixOneAs
                .RULE63EXCESSPAIDEARLIERADJS = Me.PartE.V5_getExcessPaidEarlierAdjusts6_3
                .RULE64AEXCESSPAIDEARLIERADJS = Me.PartE.V5_getExcessPaidEarlierAdjusts4A
                .RULE64CEXCESSPAIDEARLIERADJS = Me.PartE.V5_getExcessPaidEarlierAdjusts4C
                .BOOK_GOVT_DEPT_ADJS = Me.PartE.V5_getBookGovtDeptAdjs
                .TOTALTAXPAIDS = Me.PartE.V5_getTotalTaxPaids
            End With
            payS.EDCESSPAID = EduStd


            ' Part F
            Dim HigherEd As New V5.HIGHEREDCESSPAID
            With HigherEd

                .CASHS = Me.PartF.V5_getSHECessPaidInCash
                .CENVATCRS = Me.PartF.V5_getSHECessPaidByCenvatCredit
                .TAXRULESIXONEAS = Me.PartF.V5_getTaxRuleSixOneAs
                .RULE63EXCESSPAIDEARLIERADJS = Me.PartF.V5_getExcessPaidEarlierAdjusts6_3
                .RULE64AEXCESSPAIDEARLIERADJS = Me.PartF.V5_getExcessPaidEarlierAdjusts4A
                .RULE64CEXCESSPAIDEARLIERADJS = Me.PartF.V5_getExcessPaidEarlierAdjusts4C
                .BOOK_GOVT_DEPT_ADJS = Me.PartF.V5_getBookGovtDeptAdjs
                .TOTALTAXPAIDS = Me.PartF.V5_getTotalTaxPaids

            End With
            payS.HIGHEREDCESSPAID = HigherEd

            'PartGC
            Dim other As New V5.OTHERAMTSPAID
            ' Part G arrears, interest, penalty, late fee and other amounts are copied one by one.
            ' TOTALOTHPAIDS and TOTALSBCOTHPAIDS are taken from PartG's own totals and are not
            ' summed here, so they only agree with the parts if PartG keeps them in step.
            With other
                .REVCASHARREARS = Me.PartG.V5_getRevCashArrears
                .REVCRARREARS = Me.PartG.V5_getRevCreditArrears
                .EDCESSCASHARREARS = Me.PartG.V5_getEduCessCashArrears
                .EDCESSCRARREARS = Me.PartG.V5_getEduCessCreditArrears
                .HIGHEREDCESSCASHARREARS = Me.PartG.V5_getSHECCashArrears
                .HIGHEREDCESSCRARREARS = Me.PartG.V5_getSHECCessCreditArrears
                .AMOUNT73APAIDS = Me.PartG.V5_getSec73Amounts
                .INTERESTPAIDS = Me.PartG.V5_getInterestPaids
                .PENALTYPAIDS = Me.PartG.V5_getPenaltyPaids
                .AMOUNTLATEFEEPAIDS = Me.PartG.V5_getLateFeePaids
                .SPECIFIEDAMOUNTPAIDS = Me.PartG.V5_getOtherAmountPaids

                ' Enclosed as per the amendments
                .PLEASESPECIFYS = Me.PartG.V5_getSpecification

                .TOTALOTHPAIDS = Me.PartG.V5_getTotalOtherPaids

                'Enclosed as per the amendments on 4-8-2014
                .SBCCASHARREARS = Me.PartG.V5_getSBCCashArrears
                .INTERESTSBCPAIDS = Me.PartG.V5_getSBCInterestPaid
                .PENALTYSBCPAIDS = Me.PartG.V5_getSBCPenaltyPaid
                .TOTALSBCOTHPAIDS = Me.PartG.V5_getSBCTotalPaid

            End With

            payS.OTHERAMTSPAID = other

            'Part H
            Dim challSvc As New V5.CHALLANSERVICE
            ' Part H supplies both the challan period, number and amount entries and the source
            ' document details.
            With challSvc
                .CHALLANNUMBERS = Me.PartH.V5_getChallanPeriodNoAndAmount
                .SOURCEDOCUMENTDETAILS = Me.PartH.V5_getSOURCEDOCUMENTDETAILs
            End With
            xRETURN.CHALLANSERVICE = challSvc

            'PartI12 + PartI31 + PartI32 + PartI33 (Sequence of the element in schema changed but elementnames Intact)
            Dim cenvat As New V5.CENVAT
            ' The CENVAT element takes its rule 6 flags and the rule 6(3A) amount from PartI12.
            ' The three credit-taken-and-utilised blocks come from PartI31, PartI32 and PartI33
            ' respectively.
            With cenvat
                .PROVIDINGEXEMPTEDNONTAXABLESERVICE = Me.PartI12.V5_getProviding_Exempted_Non_Taxable_Service
                .MANUFACTURINGEXEMPTEDGOODS = Me.PartI12.V5_getManufacturing_Exempted_Goods
                .MNTNGSEPRECPTCNSMPTNACCT = Me.PartI12.V5_getMntng_Sep_Recpt_Cnsmptn_Acct

                .RULESIXTHREEONE = Me.PartI12.V5_getRule_Six_Three_One
                .RULESIXTHREETWO = Me.PartI12.V5_getRule_Six_Three_Two
                .RULESIXTHREETHREE = Me.PartI12.V5_getRule_Six_Three_Three
                .AMOUNTPAYABLECENVATCREDIT63A = Me.PartI12.V5_getAmountPayableUnderRule6_3A
                .CENVATCRSTCE = Me.PartI31.V5_getCenvatTakenAndUtilised
                .CENVATCREDUCESS = Me.PartI32.V5_getEduCessTakenAndUtilised
                .CENVATCRSHEEDUCESS = Me.PartI33.V5_getSHECessTakenAndUtilised

            End With
            xRETURN.CENVAT = cenvat

            Dim distr As New V5.DISTRIBUTOR
            ' The DISTRIBUTOR element carries the Part J distributed credits and also PartK's self
            ' assessment memorandum, so Part K has no element of its own.
            With distr
                .STCECENVATCRS = Me.PartJ.V5_getServiceTaxDistributed

                .EDUCESSCENVATCRS = Me.PartJ.V5_getEduCessDistributed
                .SHECESSCENVATCRS = Me.PartJ.V5_getSHECDistributed
                .SELFASSESSMENTMEMORANDUM = Me.PartK.V5_getSelfAssessmentMemo
            End With
            xRETURN.DISTRIBUTOR = distr

            ' The name is the output folder, the trimmed STC number and the local time to the
            ' second. Month, day and hour are zero-padded, and tt adds the AM/PM
            ' designator of the current culture. A Nothing STCNumber throws here and ends in
            ' the catch with no file written.
            xmlPath = String.Format("{0}\{1}_{2}.xml", clsGlobals.MySettings.XmlSettings.XmlOutputLocation, Me.PartA.STCNumber.Trim, DateTime.Now.ToString("MMddyyyyhhmmsstt"))
            Dim errDeserial As String = ""
            ' Serialize reports failure through its Boolean result, and its third argument is used
            ' as the error text. That text becomes the exception message, but outside the debugger
            ' the catch shows only the path, so the user does not see it.
            If Not xmlACES.Serialize(xmlPath, xmlACES, errDeserial) Then
                Throw New Exception(errDeserial)
            Else
                errDeserial = xmlPath & System.Environment.NewLine & errDeserial
                ' Explorer opens with the new file selected before the success box appears, so
                ' both show at once. Where there is no Explorer (Mono) the file is still reported.
                Try : System.Diagnostics.Process.Start("Explorer.exe", "/select," & xmlPath) : Catch exExplorer As System.ComponentModel.Win32Exception : End Try
                ' Reached only after Serialize returned True, so the path shown names a file that
                ' was written.
                MessageBox.Show(" Xml file creation succeeded !" & System.Environment.NewLine & "See: " & xmlPath & System.Environment.NewLine, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' The version notice appears only when a debugger is attached, after the success box
            ' has been dismissed.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Created in Version 5 (FIVE)")
            End If
            ' True means the XML was written. The Explorer window may or may not have opened.
            Return True
        Catch ex As Exception

            ' With a debugger attached the box shows the message and stack trace. Otherwise it
            ' shows only the target path, which is empty when the failure came before the path was
            ' built.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Fill_AllClassesAndGenerateXml ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show(String.Format("Error occurred while creating xml file{0}{1}{0}Please try again.", Environment.NewLine, xmlPath), "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End If
            Return False

        End Try 'End of Try-catch for V5_Fill_AllClassesAndGenerateXml
    End Function

    ''' <summary>
    ''' Fills the HEADERDATA object passed in, in place. Exceptions are shown in a message box
    ''' and then rethrown, so the caller does not serialize a partly filled header.
    ''' </summary>
    Private Sub V5_fill_HEADERDATA(ByVal _HEADERDATA As V5.HEADERDATA)
        '' Set the local ACES object to assign values to this type of xml

        Try
            ' _HEADERDATA is passed ByVal, but it is a reference to the caller's object, so every
            ' assignment through xHeaderdata changes the header that the caller attaches to
            ' RETURN.
            Dim xHeaderdata As V5.HEADERDATA = _HEADERDATA
            ' Only the exact text "Original Return" marks an original return. Any other value,
            ' including an empty or Nothing ReturnType, sets the revised flag instead. The two
            ' flags are always set opposite to each other.
            If PartA.ReturnType = "Original Return" Then
                xHeaderdata.ORIGINALRETIND = V5.ORIGINALRETIND.Yes
                xHeaderdata.REVISEDRETIND = V5.REVISEDRETIND.No
            Else
                xHeaderdata.ORIGINALRETIND = V5.ORIGINALRETIND.No
                xHeaderdata.REVISEDRETIND = V5.REVISEDRETIND.Yes
            End If
            ' Trimmed the same way as in the output file name, so the header and the file name
            ' carry the same STC number.
            xHeaderdata.STCNUMBER = PartA.STCNumber.Trim
            ' The assessee name is always written blank, whatever Part A holds.
            xHeaderdata.ASSESSEENAME = ""

            Dim year As New V5.FINANCIALYEAR
            ' A Nothing FinancialYear throws on Trim and ends in the catch below.
            year.Value = PartA.FinancialYear.Trim
            xHeaderdata.FINANCIALYEAR = year

            Dim retpd As New V5.RETURNPERIOD

            ' Only the exact text "April-September" gives AprilSeptember. Any other value,
            ' including an empty one, is written as OctoberMarch.
            If PartA.ReturnPeriod = "April-September" Then
                retpd.Value = V5.ST_RETURNPERIOD.AprilSeptember
            Else
                retpd.Value = V5.ST_RETURNPERIOD.OctoberMarch
            End If
            xHeaderdata.RETURNPERIOD = retpd


            ' Only the exact text "Yes" marks a large taxpayer. Anything else, including an empty
            ' value, gives No.
            If Me.PartA.LargeTaxPayer = "Yes" Then
                xHeaderdata.LARGETAXPAYER = V5.LARGETAXPAYER.Yes
            Else
                xHeaderdata.LARGETAXPAYER = V5.LARGETAXPAYER.No
            End If

            xHeaderdata.LTUCITY = "" ' Does not exist in ToolLayout

            ' ==================================================================================================
            xHeaderdata.PREMISESCODE = ""
            ' Each Case is an exact string match against the constitution text, so a value with
            ' extra spaces or different wording falls through to Case Else.
            Select Case PartA.Constitution
                Case Cons_ProprietorshipIndividual_Old, Cons_ProprietorshipIndividual_New
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.ProprietorshipIndividual
                Case Cons_LimitedLiabilityPartnership_Old, Cons_LimitedLiabilityPartnership_New
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.LimitedLiabilityPartnership
                Case "Registered Public Limited Company"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.RegisteredPublicLimitedCompany
                Case "Registered Private Limited Company"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.RegisteredPrivateLimitedCompany
                Case "Registered Trust"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.RegisteredTrust
                Case "Society/Co-operative Society"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.SocietyCooperativeSociety
                Case "A Firm"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.AFirm
                Case "Hindu Undivided Family"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.HinduUndividedFamily
                Case "Government"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.Government

                Case "An Association of Persons or Body of Individuals, whether incorporated or not"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot
                Case "A Local Authority"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.ALocalAuthority
                Case "Every Artificial Juridical Person, not falling within any of the preceding sub-clauses"
                    xHeaderdata.ASSESSEECONSTITUTION = V5.T_ASSESSEECONSTITUTION.EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses
                Case Else
                    ' Reached for any constitution text not listed above. The raw
                    ' string is assigned to the schema field through Option Strict Off late
                    ' conversion. If it cannot be converted, the catch below handles it.
                    xHeaderdata.ASSESSEECONSTITUTION = PartA.Constitution
            End Select

        Catch ex As Exception
            ' The error is shown here and then rethrown, so a header failure produces two boxes:
            ' this one and the one from V5_Fill_AllClassesAndGenerateXml's catch.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.fill_HEADERDATA ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.fill_HEADERDATA " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A bare Throw rethrows with the original stack trace, so the outer box shows where
            ' inside the header fill the failure happened.
            Throw
        End Try
    End Sub

#End Region

#End Region
End Class
