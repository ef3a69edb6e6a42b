' Builds the V4 XML form of the return from the data already held in the class: the Part A header,
' each service part and Parts C to K. It then writes that data to a time-stamped file, selects the
' file in Explorer and tells the user it succeeded. V4_Fill_AllClassesAndGenerateXml drives the
' whole build and calls V4_fill_HEADERDATA first. That sub shows its own error box and then
' rethrows, so the outer catch shows a second box and no file is written. Each section creates a
' new V4 object, fills it from the matching part's V4_get members and attaches it to x_RETURN or
' to the shared PAIDSERVICE object.
#Region " Imports "

Imports EvsaTia.V4

#End Region


Partial Public Class clsReturn

#Region " Properties & members "

#Region " Old constant versions of various constitutions, before more customized enum was created in v5"

    ' any code processing this code should handle the super-set old values : new value when comparing old xml files

#End Region

#End Region


    ''' <summary>
    ''' Never throws. Returns True only after the file is saved, Explorer is opened (where there is
    ''' one) and the success box is shown. Any exception on the way shows an error box and returns False.
    ''' </summary>
    Friend Function V4_Fill_AllClassesAndGenerateXml() As Boolean
        ' Declared outside the Try so that the error box in the catch can name the target path. If
        ' the failure happens before the path is built, the path is still empty and the error box
        ' shows a blank line in its place.
        Dim a_filepath As String = String.Empty
        Try
            ' x_ACES is the root object that gets serialized, and x_RETURN hangs from it. Every
            ' later section attaches to x_RETURN, so these two objects must exist before anything
            ' else is filled.
            Dim x_ACES As New V4.ACES()
            Dim x_RETURN As New V4.RETURN()
            ' Only original case will be entertained
            x_RETURN.ReturnType = V4.RETURNReturnType.ST3
            ' CDec converts the stored tool version to a decimal. A value that cannot convert
            ' throws, and the outer catch reports it like any other failure.
            x_RETURN.ToolVer = CDec(clsReturn.a_ToolVer_Val) ' 5.5
            x_ACES.RETURN = x_RETURN

            ' ----- HEADERDATA ---------------
            Dim x_HEADERDATA As New V4.HEADERDATA()

            ' The header filler reports its own errors and then rethrows them. A
            ' header failure therefore stops the file from being written.
            V4_fill_HEADERDATA(x_HEADERDATA)

            ' Reached only when the header filler returns normally, because it rethrows every
            ' error it catches.
            x_RETURN.HEADERDATA = x_HEADERDATA

            ' ----- [TAXABLESERVICE] ------------
            Dim xlst_TAXABLESERVICE As New List(Of V4.TAXABLESERVICE)

            ' Adds one TAXABLESERVICE per service part, in the collection's order. An empty
            ' ServicePart still produces a zero-length array rather than no element list.
            For Each srvpart As clsServicePart In ServicePart
                Dim p_TAXABLESERVICE As New V4.TAXABLESERVICE()
                With p_TAXABLESERVICE
                    .ServiceProvided = srvpart.Code

                    Dim payablesrv As New V4.PAYABLESERVICE()
                    With payablesrv
                        .SUBCLAUSENUMBER = srvpart.SubClause
                        ' A sub-clause of just a dash, with surrounding spaces ignored, means none
                        ' and is written as an empty string; for example " - " becomes "".
                        ' SubClause must not be Nothing, because Trim is called on it.
                        If .SUBCLAUSENUMBER.Trim().Equals("-") Then .SUBCLAUSENUMBER = ""

                        ' ---------------------------- Provider
                        .SERVICEPROVIDERRULE68FLG = srvpart.V4_getProviderUnder68_1
                        .SERVICEPROVIDERRULE68PARTIALFLG = srvpart.V4_getProviderPartialReverse
                        .SERVICEPROVIDERRULE68PERCENT = srvpart.V4_getProviderPercentage

                        ' ---------------------------- Receiver
                        .SERVICERECIEVERRULE68FLG = srvpart.V4_getReceiverUnder68_1
                        .SERVICERECIEVERRULE68PARTIALFLG = srvpart.V4_getReceiverPartialReverse
                        .SERVICERECIEVERRULE68PERCENT = srvpart.V4_getReceiverPercentage

                        ' Exemption, abatement and provisional assessment each pair a flag getter
                        ' with a getter for the related notification or order numbers.
                        .BENEFITEXEMPTIONNOTIFICATION = srvpart.V4_getBenefitExcemption
                        .NOTIFICATIONNUMBERS = srvpart.V4_getExemptionNotifications
                        .ABATEMENTCLAIMEDNOTIFICATION = srvpart.V4_getAbatementClaimed
                        .NOTIFICATIONABTNUMBERS = srvpart.V4_getAbatementNotifications
                        .PROVISIONALLYASSESSED = srvpart.V4_getProvisionallyAssessed
                        .PAORDERNOS = srvpart.V4_getProvisionalAssOrder

                        Dim xprovider As New V4.SERVICEPROVIDER
                        With xprovider
                            ' The provider's payable amount comes from the part's
                            ' ProviderCalculator. The receiver's amount below comes from the
                            ' separate ReceiverCalculator, so each part must carry both
                            ' calculators.
                            .SERVICETAXPAYABLE = srvpart.ProviderCalculator.v4_get_ServiceTaxPayable
                        End With
                        .SERVICEPROVIDER = xprovider

                        Dim xrcvr As New V4.SERVICERECEPIENT
                        With xrcvr
                            .SERVICETAXPAYABLERECEPIENT = srvpart.ReceiverCalculator.V4_get_ServiceTaxReceivable
                        End With
                        .SERVICERECEPIENT = xrcvr

                    End With

                    ' Attached only after both the provider object and the recipient object have
                    ' been set on payablesrv.
                    .PAYABLESERVICE = payablesrv

                End With
                xlst_TAXABLESERVICE.Add(p_TAXABLESERVICE)
            Next

            ' ToArray copies the built list into the fixed array that the serializer writes out.
            x_RETURN.TAXABLESERVICES = xlst_TAXABLESERVICE.ToArray

            '<BEGIN> ---------------------- PartC
            Dim xadvancePayment As New V4.ADVANCEPAYMENT()
            With xadvancePayment
                ' Part C supplies the advance deposits of service tax, education cess and
                ' secondary-higher cess, together with the challan numbers and amounts.
                .ADVANCEPAYMENTAMOUNTDEPOSITEDS = PartC.V4_getServiceTaxDepositedInAdvance
                .ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS = PartC.V4_getEduCessDepositedInAdvance
                .ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS = PartC.V4_getSHECessDepositedInAdvance
                .ADVANCEPAYMENTCHALLANNUMBERS = PartC.V4_getChallanNosAndAmounts
            End With
            x_RETURN.ADVANCEPAYMENT = xadvancePayment
            '------------------------ END>

            '<BEGIN> ---------------------- PartD, E, F, G - PAIDSERVICE
            Dim pd_ServiceTaxPaid As New V4.PAIDSERVICE()
            ' PAIDSERVICE is attached before it is filled. Because x_RETURN holds a reference to
            ' this same object, the Part D to G values set on pd_ServiceTaxPaid below still end up
            ' in the output.
            x_RETURN.PAIDSERVICE = pd_ServiceTaxPaid

            '<BEGIN> ---------------------- Part D
            Dim st_PartD_ServiceTaxPaid As New V4.STPAID()
            ' Parts D, E and F fill the same set of fields: cash, CENVAT credit, rule 6(1A), three
            ' excess-paid adjustments, book adjustments by government departments and the total.
            ' Only the source part and the target type change between them.
            With st_PartD_ServiceTaxPaid
                .CASHS = PartD.V4_getServiceTaxPaidInCash
                .CENVATCRS = PartD.V4_getServiceTaxPaidByCenvatCredit
                .TAXRULESIXONEAS = PartD.V4_getTaxRuleSixOneAs
                .RULE63EXCESSPAIDEARLIERADJS = PartD.V4_getExcessPaidEarlierAdjusts6_3
                .RULE64AEXCESSPAIDEARLIERADJS = PartD.V4_getExcessPaidEarlierAdjusts4A
                .RULE64CEXCESSPAIDEARLIERADJS = PartD.V4_getExcessPaidEarlierAdjusts4C
                .BOOK_GOVT_DEPT_ADJS = PartD.V4_getBookGovtDeptAdjs
                .TOTALTAXPAIDS = PartD.V4_getTotalTaxPaids
            End With
            pd_ServiceTaxPaid.STPAID = st_PartD_ServiceTaxPaid

            '<BEGIN> ---------------------- Part E
            Dim e_EduCessPaid As New V4.EDCESSPAID()
            With e_EduCessPaid
                .CASHS = PartE.V4_getEduCessPaidInCash
                .CENVATCRS = PartE.V4_getEduCessPaidByCenvatCredit
                .TAXRULESIXONEAS = PartE.V4_getTaxRuleSixOneAs
                .RULE63EXCESSPAIDEARLIERADJS = PartE.V4_getExcessPaidEarlierAdjusts6_3
                .RULE64AEXCESSPAIDEARLIERADJS = PartE.V4_getExcessPaidEarlierAdjusts4A
                .RULE64CEXCESSPAIDEARLIERADJS = PartE.V4_getExcessPaidEarlierAdjusts4C
                .BOOK_GOVT_DEPT_ADJS = PartE.V4_getBookGovtDeptAdjs
                .TOTALTAXPAIDS = PartE.V4_getTotalTaxPaids
            End With
            pd_ServiceTaxPaid.EDCESSPAID = e_EduCessPaid

            '<BEGIN> ---------------------- Part F
            Dim he_HigherEduCessPaid As New V4.HIGHEREDCESSPAID()
            With he_HigherEduCessPaid
                .CASHS = PartF.V4_getSHECessPaidInCash
                .CENVATCRS = PartF.V4_getSHECessPaidByCenvatCredit
                .TAXRULESIXONEAS = PartF.V4_getTaxRuleSixOneAs
                .RULE63EXCESSPAIDEARLIERADJS = PartF.V4_getExcessPaidEarlierAdjusts6_3
                .RULE64AEXCESSPAIDEARLIERADJS = PartF.V4_getExcessPaidEarlierAdjusts4A
                .RULE64CEXCESSPAIDEARLIERADJS = PartF.V4_getExcessPaidEarlierAdjusts4C
                .BOOK_GOVT_DEPT_ADJS = PartF.V4_getBookGovtDeptAdjs
                .TOTALTAXPAIDS = PartF.V4_getTotalTaxPaids
            End With
            pd_ServiceTaxPaid.HIGHEREDCESSPAID = he_HigherEduCessPaid

            '<BEGIN> ---------------------- Part G
            Dim OtherAmt_Paid As New V4.OTHERAMTSPAID()
            With OtherAmt_Paid
                ' Part G splits arrears into cash and credit for service tax and each cess. It
                ' then adds section 73A amounts, interest, penalty, late fee, other amounts with
                ' their description, and the total.
                .REVCASHARREARS = PartG.V4_getRevCashArrears
                .REVCRARREARS = PartG.V4_getRevCreditArrears
                .EDCESSCASHARREARS = PartG.V4_getEduCessCashArrears
                .EDCESSCRARREARS = PartG.V4_getEduCessCreditArrears
                .HIGHEREDCESSCASHARREARS = PartG.V4_getSHECCashArrears
                .HIGHEREDCESSCRARREARS = PartG.V4_getSHECCessCreditArrears
                .AMOUNT73APAIDS = PartG.V4_getSec73Amounts
                .INTERESTPAIDS = PartG.V4_getInterestPaids
                .PENALTYPAIDS = PartG.V4_getPenaltyPaids
                .AMOUNTLATEFEEPAIDS = PartG.V4_getLateFeePaids
                .SPECIFIEDAMOUNTPAIDS = PartG.V4_getOtherAmountPaids
                .PLEASESPECIFYS = PartG.V4_getSpecification
                .TOTALOTHPAIDS = PartG.V4_getTotalOtherPaids
            End With
            pd_ServiceTaxPaid.OTHERAMTSPAID = OtherAmt_Paid

            '<BEGIN> ---------------------- PartH
            Dim xchallanSrvc As New V4.CHALLANSERVICE()
            With xchallanSrvc
                ' Part H supplies the challan period, number and amount, and the source document
                ' details.
                .CHALLANNUMBERS = PartH.V4_getChallanPeriodNoAndAmount()
                .SOURCEDOCUMENTDETAILS = PartH.V4_getSourceDocumentDetails()
            End With
            x_RETURN.CHALLANSERVICE = xchallanSrvc
            '------------------------ END>

            '<BEGIN> ---------------------- PartI12,31,32,33
            Dim x_CENVAT As New V4.CENVAT()
            ' CENVAT draws on four parts. Part I12 supplies the exempted-service and
            ' exempted-goods flags and the rule 6(3) choices, and I31, I32 and I33 supply credit
            ' taken and utilised for service tax and each cess.
            With x_CENVAT
                .PROVIDINGEXEMPTEDNONTAXABLESERVICE = PartI12.V4_getProviding_Exempted_Non_Taxable_Service
                .MANUFACTURINGEXEMPTEDGOODS = PartI12.V4_getManufacturing_Exempted_Goods
                .MNTNGSEPRECPTCNSMPTNACCT = PartI12.V4_getMntng_Sep_Recpt_Cnsmptn_Acct
                .RULESIXTHREEONE = PartI12.V4_getRule_Six_Three_One
                .RULESIXTHREETWO = PartI12.V4_getRule_Six_Three_Two
                .RULESIXTHREETHREE = PartI12.V4_getRule_Six_Three_Three
                .AMOUNTPAYABLECENVATCREDIT63A = PartI12.V4_getAmountPayableUnderRule6_3A
                .CENVATCRSTCE = PartI31.V4_getCenvatTakenAndUtilised
                .CENVATCREDUCESS = PartI32.V4_getEduCessTakenAndUtilised
                .CENVATCRSHEEDUCESS = PartI33.V4_getSHECessTakenAndUtilised
            End With
            x_RETURN.CENVAT = x_CENVAT
            '------------------------ END>

            '<BEGIN> ---------------------- PartJ
            Dim xdistrib As New V4.DISTRIBUTOR()
            With xdistrib
                .STCECENVATCRS = PartJ.V4_getServiceTaxDistributed
                .EDUCESSCENVATCRS = PartJ.V4_getEduCessDistributed
                .SHECESSCENVATCRS = PartJ.V4_getSHECDistributed
                ' The self-assessment memorandum is read from PartK but is written inside the
                ' DISTRIBUTOR element.
                .SELFASSESSMENTMEMORANDUM = PartK.V4_getSelfAssessmentMemo
            End With
            x_RETURN.DISTRIBUTOR = xdistrib
            '------------------------ END>
            '<END> ---------------------- PartK - Self assesment memorandum

            a_filepath = String.Format("{0}\{1}_{2}.xml",
             clsGlobals.MySettings.XmlSettings.XmlOutputLocation, PartA.STCNumber.Trim(), DateTime.Now.ToString("MMddyyyyhhmmsstt"))

            ' The file path is the configured output folder, then the trimmed STC number, then a
            ' timestamp built from MMddyyyyhhmmsstt (a 12-hour clock with an AM/PM designator).
            ' Two saves for the same STC number within the same second produce the same path.
            Dim a_errmsg As String = ""
            ' A False result from Serialize is turned into an exception that carries its message.
            ' A failed write therefore goes through the same catch, and the same error box, as
            ' every other failure.
            If Not x_ACES.Serialize(a_filepath, x_ACES, a_errmsg) Then
                Throw New Exception(a_errmsg)
            End If
            a_errmsg = a_filepath + Environment.NewLine + a_errmsg


            ' The file already exists at this point. Where Explorer cannot be found (Mono), the
            ' saved file is still reported.
            Try : System.Diagnostics.Process.Start("Explorer.exe", "/select," & a_filepath) : Catch exExplorer As System.ComponentModel.Win32Exception : End Try

            ' Placeholder {1} inserts a line break in two places, so the path stands on its own
            ' line between them.
            MessageBox.Show(String.Format(" Xml file creation succeeded !{1}See: {0}{1}",
                                          a_filepath, Environment.NewLine),
                             "Success",
                             MessageBoxButtons.OK,
                             MessageBoxIcon.Information)

            ' The version note appears only while a debugger is attached. Normal runs see just the
            ' success box.
            If Debugger.IsAttached Then _
                MessageBox.Show("Created in Version 4 (FOUR)")

            ' Reached only after the file is written and the success box has been closed.
            Return True
        Catch ex As Exception
            ' With a debugger attached, the box shows the exception message and stack trace under
            ' the fixed label as written. Either button leads to the same False result.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{0}: {1}Err: {2}{1}Stack: {3}", "V5_AutoPopulated ", Environment.NewLine, ex.Message, ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel,
                                MessageBoxIcon.Error)
            Else
                ' Users without a debugger see only the target path, which may be empty, and are
                ' asked to try again.
                MessageBox.Show(String.Format("Error occurred while creating xml file{1}{0}{1}Please try again.", a_filepath, Environment.NewLine),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            End If
            ' Every failure, including a header error rethrown from V4_fill_HEADERDATA, ends here
            ' with no exception passed to the caller.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Maps the Part A text fields onto the header enums. Errors are shown to the user here and then
    ''' rethrown to the caller.
    ''' </summary>
    Private Sub V4_fill_HEADERDATA(_HEADERDATA As V4.HEADERDATA)
        Try

            With _HEADERDATA
                ' Any ReturnType text other than exactly "Original Return" counts as revised. The
                ' two indicators are always set to opposite values.
                If PartA.ReturnType = "Original Return" Then
                    .ORIGINALRETIND = V4.ORIGINALRETIND.Yes
                    .REVISEDRETIND = V4.REVISEDRETIND.No
                Else
                    .ORIGINALRETIND = V4.ORIGINALRETIND.No
                    .REVISEDRETIND = V4.REVISEDRETIND.Yes
                End If

                ' The STC number is trimmed here exactly as it is in the file name, so the file
                ' name matches the value inside the file.
                .STCNUMBER = PartA.STCNumber.Trim()
                ' The assessee name, LTU city and premises code are always written as empty
                ' strings, whatever Part A holds.
                .ASSESSEENAME = ""

                Dim finyr As New V4.FINANCIALYEAR()
                ' The financial year text is trimmed and then copied into the wrapper's Value
                ' without any checks.
                finyr.Value = PartA.FinancialYear.Trim()
                .FINANCIALYEAR = finyr

                Dim retprd As New V4.RETURNPERIOD()
                ' Only the exact text "April-September" selects the first half-year. Any other
                ' value, including an empty one, gives October-March.
                If PartA.ReturnPeriod = "April-September" Then
                    retprd.Value = V4.ST_RETURNPERIOD.AprilSeptember
                Else
                    retprd.Value = V4.ST_RETURNPERIOD.OctoberMarch
                End If
                .RETURNPERIOD = retprd
                ' Only the exact text "Yes" marks a large taxpayer, and anything else is written
                ' as No.
                If (PartA.LargeTaxPayer = "Yes") Then
                    .LARGETAXPAYER = V4.LARGETAXPAYER.Yes
                Else
                    .LARGETAXPAYER = V4.LARGETAXPAYER.No
                End If

                .LTUCITY = ""
                .PREMISESCODE = ""

                ' The old text values are matched first so that returns saved before the enum
                ' existed still load. Any other text must be the enum's integer value as a string.
                ' Non-numeric text makes CInt throw; the header catch then reports and rethrows it.
                Select Case PartA.Constitution
                    ' Each of the first two cases accepts both an old and a new constant, so
                    ' either form maps to the same enum member.
                    Case Cons_ProprietorshipIndividual_Old, Cons_ProprietorshipIndividual_New
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.ProprietorshipIndividual
                    Case Cons_LimitedLiabilityPartnership_Old, Cons_LimitedLiabilityPartnership_New
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.LimitedLiabilityPartnership
                    Case "Registered Public Limited Company"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.RegisteredPublicLimitedCompany
                    Case "Registered Private Limited Company"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.RegisteredPrivateLimitedCompany
                    Case "Registered Trust"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.RegisteredTrust
                    Case "Society/Co-operative Society"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.SocietyCooperativeSociety
                    Case "A Firm"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.AFirm
                    Case "Hindu Undivided Family"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.HinduUndividedFamily
                    Case "Government"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.Government
                    Case "An Association of Persons or Body of Individuals, whether incorporated or not"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot
                    Case "A Local Authority"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.ALocalAuthority
                    Case "Every Artificial Juridical Person, not falling within any of the preceding sub-clauses"
                        .ASSESSEECONSTITUTION = V4.T_ASSESSEECONSTITUTION.EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses
                    ' For example, "3" becomes the enum member whose value is 3. CType does not
                    ' check the range, so a number with no named member still passes into the
                    ' output.
                    Case Else
                        ' Cast the integer enum value
                        .ASSESSEECONSTITUTION = CType(CInt(PartA.Constitution), V4.T_ASSESSEECONSTITUTION)

                End Select
            End With

        Catch ex As Exception
            ' With a debugger attached, the box shows the sub's label, the message and the stack
            ' trace.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{0}: {1}Err: {2}{1}Stack: {3}", "V4_fill_HEADERDATA ", Environment.NewLine, ex.Message, ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel,
                                MessageBoxIcon.Error)
            Else
                ' Outside the debugger the error is shown with an Information icon and the message
                ' text prefixed by the sub's name.
                MessageBox.Show("V4_fill_HEADERDATA " & ex.Message, "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            End If
            ' A bare Throw keeps the original stack trace. The caller's catch then shows its own
            ' error box, so the user sees two boxes for a single header failure.
            Throw
        End Try
    End Sub

End Class
