' Builds a V6.ACES object from the return's parts and writes it out as an XML file.
' V6_Fill_AllClassesAndGenerateXml creates the RETURN root and calls V6_fill_HEADERDATA for the
' header. It then adds one TAXABLESERVICE per service part and fills the advance payment, paid
' amounts, challan, CENVAT and distributor sections from PartC through PartK. Finally it
' serializes to a timestamped file, selects that file in Explorer and reports the result. Errors
' at any step, including one rethrown by the header fill, are caught once at the top and turned
' into a False result.
Imports System.ComponentModel

Partial Public Class clsReturn
    Implements INotifyPropertyChanged

#Region "Members"


#End Region

    ''' <summary>
    ''' Returns True only after Serialize reports success. Every exception is caught inside, shown
    ''' in a message box, and turned into False, so the caller never sees an exception from this
    ''' method.
    ''' </summary>
    Friend Function V6_Fill_AllClassesAndGenerateXml() As Boolean

        ' Declared outside the Try so the catch can put the path in its error text. If the failure
        ' happens before the name is built, no path appears in that message.
        Dim strXmlFileName As String = String.Empty
        Try
            Dim acesxml As New V6.ACES

            '-------------------------------
            ' HEADER
            '-------------------------------
            Dim returnxml As New V6.RETURN
            ' The return type is always ST3 here, whatever the return's own data says.
            returnxml.ReturnType = V6.RETURNReturnType.ST3
            ' CDec throws on text that is not a number, which lands in the outer catch and makes
            ' the method return False before any file is written.
            returnxml.ToolVer = CDec(V6_ToolVer_Val)
            acesxml.RETURN = returnxml

            Dim hdr As New V6.HEADERDATA
            ' If the header fill fails, it shows its own message and rethrows. The outer catch
            ' below then shows a second message and returns False.
            V6_fill_HEADERDATA(hdr)
            returnxml.HEADERDATA = hdr

            '-------------------------------
            ' TAXABLESERVICES
            '-------------------------------
            Dim listTaxableServices As New List(Of V6.TAXABLESERVICE)
            ' Each service part gives exactly one TAXABLESERVICE, in collection order. With no
            ' service parts, the loop adds nothing and TAXABLESERVICES gets a zero-length array.
            For Each sp As clsServicePart In Me.ServicePart

                Dim xobjTaxableService As New V6.TAXABLESERVICE
                With xobjTaxableService
                    .ServiceProvided = sp.Code
                    Dim _payS As New V6.PAYABLESERVICE()
                    With _payS
                        .SUBCLAUSENUMBER = sp.SubClause
                        ' A lone "-" (with or without surrounding spaces) is sent as an empty
                        ' subclause. A SubClause of Nothing makes Trim throw, which ends the whole
                        ' generation with False.
                        If .SUBCLAUSENUMBER.Trim.Equals("-") Then .SUBCLAUSENUMBER = ""

                        ' The rule 68 flag, partial flag and percentage come from the part's
                        ' provider-side getters. The three lines after the blank take the same
                        ' values from the receiver side.
                        .SERVICEPROVIDERRULE68FLG = sp.V6_getProviderUnder68_1
                        .SERVICEPROVIDERRULE68PARTIALFLG = sp.V6_getProviderPartialReverse
                        .SERVICEPROVIDERRULE68PERCENT = sp.V6_getProviderPercentage

                        .SERVICERECIEVERRULE68FLG = sp.V6_getReceiverUnder68_1
                        .SERVICERECIEVERRULE68PARTIALFLG = sp.V6_getReceiverPartialReverse
                        .SERVICERECIEVERRULE68PERCENT = sp.V6_getReceiverPercentage

                        ' Exemption and abatement are each sent as a claimed flag plus the list of
                        ' notification numbers from the same service part.
                        .BENEFITEXEMPTIONNOTIFICATION = sp.V6_getBenefitExcemption()
                        .NOTIFICATIONNUMBERS = sp.V6_getExemptionNotifications()

                        .ABATEMENTCLAIMEDNOTIFICATION = sp.V6_getAbatementClaimed()
                        .NOTIFICATIONABTNUMBERS = sp.V6_getAbatementNotifications()

                        .PROVISIONALLYASSESSED = sp.V6_getProvisionallyAssessed()
                        .PAORDERNOS = sp.V6_getProvisionalAssOrder()

                        Dim xobjProvider As New V6.SERVICEPROVIDER
                        With xobjProvider
                            ' The provider and recipient amounts come from two separate calculator
                            ' objects on the service part. The provider figure is the payable one
                            ' and the recipient figure the receivable one.
                            .SERVICETAXPAYABLE = sp.ProviderCalculator.V6_get_ServiceTaxPayable
                        End With
                        .SERVICEPROVIDER = xobjProvider

                        Dim xobjReceipt As New V6.SERVICERECEPIENT
                        With xobjReceipt
                            .SERVICETAXPAYABLERECEPIENT = sp.ReceiverCalculator.V6_get_ServiceTaxReceivable
                        End With
                        .SERVICERECEPIENT = xobjReceipt
                    End With
                    .PAYABLESERVICE = _payS

                End With
                listTaxableServices.Add(xobjTaxableService)
            Next

            ' The list exists only to collect the variable number of entries; the V6 type stores
            ' them as an array.
            returnxml.TAXABLESERVICES = listTaxableServices.ToArray

            '-------------------------------
            ' ADVANCEPAYMENT
            '-------------------------------
            Dim advancePayment As New V6.ADVANCEPAYMENT
            With advancePayment
                ' The advance deposits for service tax, SB cess, KK cess, education cess and
                ' higher education cess all come from PartC, together with the challan numbers and
                ' amounts.
                .ADVANCEPAYMENTAMOUNTDEPOSITEDS = PartC.V6_getServiceTaxDepositedInAdvance()
                .ADVANCESBCCESSPAYMENTAMOUNTDEPOSITEDS = PartC.V6_getSBCessDepositedInAdvance()
                .ADVANCEKKCESSPAYMENTAMOUNTDEPOSITEDS = PartC.V6_getKKCessDepositedInAdvance()
                .ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS = PartC.V6_getEduCessDepositedInAdvance()
                .ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS = PartC.V6_getSHECessDepositedInAdvance()
                .ADVANCEPAYMENTCHALLANNUMBERS = PartC.V6_getChallanNosAndAmounts()
            End With
            returnxml.ADVANCEPAYMENT = advancePayment

            '-------------------------------
            ' PAIDSERVICE
            '-------------------------------
            Dim paidservice As New V6.PAIDSERVICE
            ' The PAIDSERVICE container is attached first and its tax and cess sub-blocks are
            ' filled one after another below.
            returnxml.PAIDSERVICE = paidservice

            Dim stpaid As New V6.STPAID
            With stpaid
                ' Service tax paid comes from PartD: cash, CENVAT credit, rule 6(1A), the three
                ' excess-paid-earlier adjustments, book adjustments and the total.
                .CASHS = PartD.V6_getServiceTaxPaidInCash()
                .CENVATCRS = PartD.V6_getServiceTaxPaidByCenvatCredit()
                .TAXRULESIXONEAS = PartD.V6_getTaxRuleSixOneAs()
                .RULE63EXCESSPAIDEARLIERADJS = PartD.V6_getExcessPaidEarlierAdjusts6_3()
                .RULE64AEXCESSPAIDEARLIERADJS = PartD.V6_getExcessPaidEarlierAdjusts4A()
                .RULE64CEXCESSPAIDEARLIERADJS = PartD.V6_getExcessPaidEarlierAdjusts4C()
                .BOOK_GOVT_DEPT_ADJS = PartD.V6_getBookGovtDeptAdjs()

                .TOTALTAXPAIDS = PartD.V6_getTotalTaxPaids()
            End With
            paidservice.STPAID = stpaid

            Dim sbccesspaid As New V6.SBCCESSPAID
            With sbccesspaid
                ' SB cess also comes from PartD. Unlike the service tax, KK cess, education cess
                ' and higher education cess blocks, no CENVATCRS value is set in this block.
                .CASHS = PartD.V6_getSBCessPaidInCash
                .TAXRULESIXONEAS = PartD.V6_getSBCessTaxRule61As()
                .RULE63EXCESSPAIDEARLIERADJS = PartD.V6_getSBCessRule63ExcessPaidEarly()
                .RULE64AEXCESSPAIDEARLIERADJS = PartD.V6_getSBCessRule64AExcessPaidEarly()

                .RULE64CEXCESSPAIDEARLIERADJS = PartD.V6_getSBCExcessPaidEarlierAdjusts4C()
                .BOOK_GOVT_DEPT_ADJS = PartD.V6_getSBCessBookGovtDeptAdjs()
                .TOTALTAXPAIDS = PartD.V6_getSBCessTotalTaxPaids()
            End With
            paidservice.SBCCESSPAID = sbccesspaid

            Dim kkcpaid As New V6.KKCESSPAID
            With kkcpaid
                ' KK cess paid is likewise read from PartD, with the same set of fields as the
                ' service tax block.
                .CASHS = PartD.V6_getKKCPaidInCash()
                .CENVATCRS = PartD.V6_getKKCPaidByCenvatCredit()
                .TAXRULESIXONEAS = PartD.V6_getKKCRuleSixOneAs()

                .RULE63EXCESSPAIDEARLIERADJS = PartD.V6_getKKCExcessPaidEarlierAdjusts6_3()
                .RULE64AEXCESSPAIDEARLIERADJS = PartD.V6_getKKCExcessPaidEarlierAdjusts4A()
                .RULE64CEXCESSPAIDEARLIERADJS = PartD.V6_getKKCExcessPaidEarlierAdjusts4C()

                .BOOK_GOVT_DEPT_ADJS = PartD.V6_getKKCBookGovtDeptAdjs()
                .TOTALTAXPAIDS = PartD.V6_getKKCTotalTaxPaids()
            End With
            paidservice.KKCESSPAID = kkcpaid

            Dim edcpaid As New V6.EDCESSPAID
            With edcpaid
                ' Education cess paid is read from PartE. The higher education cess block below
                ' reads the same kinds of fields from PartF.
                .CASHS = PartE.V6_getEduCessPaidInCash()
                .CENVATCRS = PartE.V6_getEduCessPaidByCenvatCredit()
                .TAXRULESIXONEAS = PartE.V6_getTaxRuleSixOneAs()

                .RULE63EXCESSPAIDEARLIERADJS = PartE.V6_getExcessPaidEarlierAdjusts6_3()
                .RULE64AEXCESSPAIDEARLIERADJS = PartE.V6_getExcessPaidEarlierAdjusts4A()
                .RULE64CEXCESSPAIDEARLIERADJS = PartE.V6_getExcessPaidEarlierAdjusts4C()

                .BOOK_GOVT_DEPT_ADJS = PartE.V6_getBookGovtDeptAdjs()
                .TOTALTAXPAIDS = PartE.V6_getTotalTaxPaids()
            End With
            paidservice.EDCESSPAID = edcpaid

            Dim heduecesspaid As New V6.HIGHEREDCESSPAID
            With heduecesspaid
                .CASHS = PartF.V6_getSHECessPaidInCash()
                .CENVATCRS = PartF.V6_getSHECessPaidByCenvatCredit()
                .TAXRULESIXONEAS = PartF.V6_getTaxRuleSixOneAs()

                .RULE63EXCESSPAIDEARLIERADJS = PartF.V6_getExcessPaidEarlierAdjusts6_3()
                .RULE64AEXCESSPAIDEARLIERADJS = PartF.V6_getExcessPaidEarlierAdjusts4A()
                .RULE64CEXCESSPAIDEARLIERADJS = PartF.V6_getExcessPaidEarlierAdjusts4C()

                .BOOK_GOVT_DEPT_ADJS = PartF.V6_getBookGovtDeptAdjs()
                .TOTALTAXPAIDS = PartF.V6_getTotalTaxPaids()
            End With
            paidservice.HIGHEREDCESSPAID = heduecesspaid

            Dim otheramtpaid As New V6.OTHERAMTSPAID
            With otheramtpaid
                ' Every field in OTHERAMTSPAID comes from PartG. The fields are grouped as arrears
                ' by tax or cess, then section 73A amounts, interest, penalty and late fee with
                ' their total, then SB cess and KK cess arrears with their own totals.
                .REVCASHARREARS = PartG.V6_getRevCashArrears()
                .REVCRARREARS = PartG.V6_getRevCreditArrears()

                .EDCESSCASHARREARS = PartG.V6_getEduCessCashArrears()
                .EDCESSCRARREARS = PartG.V6_getEduCessCreditArrears()

                .HIGHEREDCESSCASHARREARS = PartG.V6_getSHECCashArrears()
                .HIGHEREDCESSCRARREARS = PartG.V6_getSHECCessCreditArrears()

                .AMOUNT73APAIDS = PartG.V6_getSec73Amounts()
                .INTERESTPAIDS = PartG.V6_getInterestPaids()
                .PENALTYPAIDS = PartG.V6_getPenaltyPaids()
                .AMOUNTLATEFEEPAIDS = PartG.V6_getLateFeePaids()
                .SPECIFIEDAMOUNTPAIDS = PartG.V6_getOtherAmountPaids()
                .PLEASESPECIFYS = PartG.V6_getSpecification
                .TOTALOTHPAIDS = PartG.V6_getTotalOtherPaids()

                .SBCCASHARREARS = PartG.V6_getSBCCashArrears()
                .INTERESTSBCPAIDS = PartG.V6_getSBCInterestPaid()
                .PENALTYSBCPAIDS = PartG.V6_getSBCPenaltyPaid()
                .TOTALSBCOTHPAIDS = PartG.V6_getSBCTotalPaid()

                .KKCCASHARREARS = PartG.V6_getKKCCashArrears()
                .KKCCESSCRARREARS = PartG.V6_getKKCCessCrArrears()
                .INTERESTKKCPAIDS = PartG.V6_getKKCInterestPaid()
                .PENALTYKKCPAIDS = PartG.V6_getKKCPenaltyPaid()
                .TOTALKKCOTHPAIDS = PartG.V6_getKKCTotalPaid()


            End With
            paidservice.OTHERAMTSPAID = otheramtpaid

            Dim challanservice As New V6.CHALLANSERVICE
            With challanservice
                ' Challan numbers with their periods and amounts, and the source document details,
                ' both come from PartH.
                .CHALLANNUMBERS = PartH.V6_getChallanPeriodNoAndAmount
                .SOURCEDOCUMENTDETAILS = PartH.V6_getSOURCEDOCUMENTDETAILs
            End With
            returnxml.CHALLANSERVICE = challanservice

            ' Unlike the other sections, the CENVAT object is taken as returned by PartI12 rather
            ' than created here; only its credit sub-blocks are set below. If the getter returns
            ' Nothing, the With block throws and the method returns False.
            Dim cenvatpart As V6.CENVAT = Me.PartI12.V6_get_CENVAT
            With cenvatpart
                .CENVATCRSTCE = PartI31.V6_getCenvatTakenAndUtilised()
                .CENVATCREDUCESS = PartI32.V6_getEduCessTakenAndUtilised()
                .CENVATCRSHEEDUCESS = PartI33.V6_getSHECessTakenAndUtilised()
                ' The KK cess CENVAT credit is read from PartI33, the same part that supplies the
                ' higher education cess figures.
                .CENVATCRKKCESS = PartI33.V6_getCENVAT_CR_KKCESS()
            End With
            returnxml.CENVAT = cenvatpart

            Dim distributor As New V6.DISTRIBUTOR
            With distributor
                ' The distributed credits come from PartJ, but the self-assessment memorandum in
                ' the same DISTRIBUTOR block comes from PartK.
                .STCECENVATCRS = PartJ.V6_getServiceTaxDistributed
                .EDUCESSCENVATCRS = PartJ.V6_getEduCessDistributed
                .SHECESSCENVATCRS = PartJ.V6_getSHECDistributed
                .KKCESSCENVATCRS = PartJ.V6_getKK_CESS_CENVATCRS()

                .SELFASSESSMENTMEMORANDUM = PartK.V6_getSelfAssessmentMemo()
            End With
            returnxml.DISTRIBUTOR = distributor


            '-------------------------------
            Dim X As String
            ' The file name is the output folder, then the trimmed STC number, then a timestamp.
            ' Month, day and hour are zero-padded, so month 1 day 12 and month 11 day 2 give
            ' "0112" and "1102". The stamp has one-second resolution, and "tt" takes the current
            ' culture's AM/PM designator.
            strXmlFileName = String.Format("{0}\{1}_{2}.xml", _
                                           clsGlobals.MySettings.XmlSettings.XmlOutputLocation, _
                                        Me.PartA.STCNumber.Trim, _
                                           Date.Now.ToString("MMddyyyyhhmmsstt"))

            ' X is passed to Serialize and, when Serialize returns False, becomes the message of
            ' the exception raised here.
            X = ""
            If acesxml.Serialize(strXmlFileName, acesxml, X) = False Then
                Throw New Exception(X)
            End If

            X = strXmlFileName & Environment.NewLine & X

            ' Only a Win32Exception from starting Explorer is swallowed, so a file that was
            ' written is not reported as a failure just because Explorer could not open. Any other
            ' exception type still reaches the outer catch and returns False.
            Try : Process.Start("Explorer.exe", "/select," & strXmlFileName) : Catch exExplorer As System.ComponentModel.Win32Exception : End Try
            ' Reached only after a successful write, so the path shown is the file that was just
            ' written.
            MessageBox.Show(String.Format(" Xml file creation succeeded !{0}See: {1}{0}", Environment.NewLine, strXmlFileName), "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' This extra notice appears only under a debugger and does not change the result.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Created in Version 6 (SIX)")
            End If
            Return True

        Catch ex As Exception
            ' Under a debugger the message includes the stack trace. The button the user picks is
            ' ignored, and the method returns False either way.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Fill_AllClassesAndGenerateXml ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside a debugger only the file name is shown, between line breaks, without the
                ' exception text.
                MessageBox.Show(String.Format("Error occurred while creating xml file{1}{0}{1}Please try again.", strXmlFileName, Environment.NewLine), "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Errors here are shown to the user and then rethrown, so the caller stops and writes no
    ''' XML with a partly filled header.
    ''' </summary>
    Private Sub V6_fill_HEADERDATA(ByVal _HEADERDATA As V6.HEADERDATA)

        ' Header fields are set in order, so a throw partway through leaves the fields before it
        ' already set on the shared object.
        Try
            With _HEADERDATA

                '-------------------------------
                If Me.PartA.ReturnType = "Original Return" Then
                    ' Only the exact text "Original Return" marks the return as original. Any
                    ' other text, including an empty value, sets the revised indicator instead.
                    .ORIGINALRETIND = V6.ORIGINALRETIND.Yes
                    .REVISEDRETIND = V6.REVISEDRETIND.No
                Else
                    .ORIGINALRETIND = V6.ORIGINALRETIND.No
                    .REVISEDRETIND = V6.REVISEDRETIND.Yes
                End If

                '-------------------------------
                .STCNUMBER = Me.PartA.STCNumber.Trim
                ' The assessee name, and the LTU city and premises code further down, are always
                ' sent empty from here.
                .ASSESSEENAME = ""

                Dim fy As New V6.FINANCIALYEAR
                ' The financial year is passed through as trimmed text, without checking its
                ' format.
                fy.Value = Me.PartA.FinancialYear.Trim
                .FINANCIALYEAR = fy

                Dim rp As New V6.RETURNPERIOD
                If Me.PartA.ReturnPeriod = "April-September" Then
                    ' Only the exact text "April-September" selects that period. Everything else,
                    ' including empty text, is sent as October-March.
                    rp.Value = V6.ST_RETURNPERIOD.AprilSeptember
                Else
                    rp.Value = V6.ST_RETURNPERIOD.OctoberMarch
                End If
                .RETURNPERIOD = rp
                '-------------------------------
                If Me.PartA.LargeTaxPayer = "Yes" Then
                    ' The large taxpayer flag is set only for the exact text "Yes"; any other
                    ' value gives No.
                    .LARGETAXPAYER = V6.LARGETAXPAYER.Yes
                Else
                    .LARGETAXPAYER = V6.LARGETAXPAYER.No
                End If

                .LTUCITY = ""
                .PREMISESCODE = ""
                '-------------------------------

                Select Case Me.PartA.Constitution

                    Case clsReturn.Cons_ProprietorshipIndividual_Old, clsReturn.Cons_ProprietorshipIndividual_New
                        ' The old and new spellings of this constitution map to the same enum
                        ' value. The limited liability partnership case below does the same.
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.ProprietorshipIndividualOnePersonCompany

                    Case clsReturn.Cons_LimitedLiabilityPartnership_Old, clsReturn.Cons_LimitedLiabilityPartnership_New
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.PartnershipLimitedLiabilityPartnership

                    Case "Registered Public Limited Company"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.RegisteredPublicLimitedCompany

                    Case "Registered Private Limited Company"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.RegisteredPrivateLimitedCompany

                    Case "Registered Trust"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.RegisteredTrust

                    Case "Society/Co-operative Society"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.SocietyCooperativeSociety

                    Case "A Firm"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.AFirm

                    Case "Hindu Undivided Family"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.HinduUndividedFamily

                    Case "Government"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.Government

                    Case "An Association of Persons or Body of Individuals, whether incorporated or not"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot

                    Case "A Local Authority"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.ALocalAuthority

                    Case "Every Artificial Juridical Person, not falling within any of the preceding sub-clauses"
                        .ASSESSEECONSTITUTION = V6.T_ASSESSEECONSTITUTION.EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses

                    Case Else
                        ' Any constitution text not matched above must be a numeric enum value.
                        ' Other text makes CInt throw; the catch below reports and rethrows it.
                        .ASSESSEECONSTITUTION = CType(CInt(PartA.Constitution), V6.T_ASSESSEECONSTITUTION)

                End Select

                '-------------------------------
                If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    ' The indicator is first set from the return's unit period: Y for HalfYearly
                    ' and N otherwise. The Select below can override it.
                    .QUATERLYRETIND = V6.AT_BOOLEAN_YN.Y
                Else
                    .QUATERLYRETIND = V6.AT_BOOLEAN_YN.N
                End If

                ' Only the proprietorship constitution can override the value set above. For
                ' example, a half-yearly return with state Yes_ ends with N.
                Select Case .ASSESSEECONSTITUTION

                    Case V6.T_ASSESSEECONSTITUTION.ProprietorshipIndividualOnePersonCompany

                        ' If the check state matches none of the three listed cases, the indicator
                        ' keeps the value from the unit period test.
                        Select Case OnePersonCompanyCheckState
                            Case enmOnePersonCompanyCheck.IsHalfYearly
                                .QUATERLYRETIND = V6.AT_BOOLEAN_YN.Y
                            Case enmOnePersonCompanyCheck.Yes_
                                .QUATERLYRETIND = V6.AT_BOOLEAN_YN.N
                            Case enmOnePersonCompanyCheck.YesAndNotSelectedY
                                .QUATERLYRETIND = V6.AT_BOOLEAN_YN.Y
                        End Select

                End Select

                '-------------------------------

            End With
        Catch ex As Exception
            ' The debugger branch shows the stack trace. The normal branch shows only the message
            ' and both rethrow, so the caller writes no XML.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.fill_HEADERDATA ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.fill_HEADERDATA " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A bare Throw rethrows the same exception with its original stack trace, so the
            ' caller's catch reports the real failure point.
            Throw
        End Try
    End Sub

End Class
