Option Strict Off

''' <summary>
''' The e-filing XML of the July-September 2012-13 return (schema THREE, ST3V3 classes), built
''' from the parts' *_Ver3 section builders like the later versions are built from theirs.
''' </summary>
Partial Public Class clsReturn

    Public Const V3_ToolVer_Val As String = "5.5"

    ''' <summary>
    ''' Never throws. Returns True only after the file is saved, Explorer is opened (where there is
    ''' one) and the success box is shown. Any exception on the way shows an error box and returns
    ''' False.
    ''' </summary>
    Friend Function V3_FillClassesAndGenerateXmlVer3_JulSep2012_2013() As Boolean
        ' Declared outside the Try so the Catch can show the path in its error box; it is still
        ' empty if the failure comes before the file name is built.
        Dim xmlPath As String = String.Empty
        Try
            Dim xmlACES As New ST3V3.ACES
            Dim xRETURN As New ST3V3.RETURN
            xRETURN.ReturnType = ST3V3.RETURNReturnType.ST3
            ' The constant's text is turned into a Decimal here, so changing the tool version
            ' means editing only the constant above.
            xRETURN.ToolVer = CDec(V3_ToolVer_Val)
            xmlACES.RETURN = xRETURN

            'Part A
            Dim hdr As New ST3V3.HEADERDATA
            ' The header is filled first; V3_fill_HEADERDATA shows its own error and rethrows, so
            ' a bad Part A ends in the Catch below and no file is written.
            V3_fill_HEADERDATA(hdr)
            xRETURN.HEADERDATA = hdr

            'Part A2, B1, B2: one TAXABLESERVICE per service, in list order
            Dim xlistTaxableservice As New List(Of ST3V3.TAXABLESERVICE)
            ' The XML keeps the order of ServicePart; an empty list gives an empty TAXABLESERVICES
            ' array, not Nothing.
            For Each itemService As clsServicePart In Me.ServicePart
                Dim xobjTaxableService As New ST3V3.TAXABLESERVICE
                With xobjTaxableService
                    .ServiceProvided = itemService.Code
                    Dim _payS As New ST3V3.PAYABLESERVICE
                    With _payS
                        ' The answers and notifications are the same as in the V4 file; only
                        ' the classes differ.
                        .SERVICEPROVIDERRULE68FLG = V3_Boolean(itemService.V4_getProviderUnder68_1)
                        ' Each V4 answer goes through V3_Boolean, so any value whose trimmed text
                        ' is not exactly "Yes" (including Nothing) is written as No.
                        .SERVICEPROVIDERRULE68PARTIALFLG = V3_Boolean(itemService.V4_getProviderPartialReverse)
                        .SERVICEPROVIDERRULE68PERCENT = itemService.V4_getProviderPercentage
                        .SERVICERECIEVERRULE68FLG = V3_Boolean(itemService.V4_getReceiverUnder68_1)
                        .SERVICERECIEVERRULE68PARTIALFLG = V3_Boolean(itemService.V4_getReceiverPartialReverse)
                        .SERVICERECIEVERRULE68PERCENT = itemService.V4_getReceiverPercentage
                        .BENEFITEXEMPTIONNOTIFICATION = V3_Boolean(itemService.V4_getBenefitExcemption)
                        ' V3_CopyArray copies each V4 notification into the V3 class by matching
                        ' String property names; a Nothing list stays Nothing.
                        .NOTIFICATIONNUMBERS = V3_CopyArray(Of ST3V3.ENOTIFICATIONNUMBERDET)(itemService.V4_getExemptionNotifications)
                        .ABATEMENTCLAIMEDNOTIFICATION = V3_Boolean(itemService.V4_getAbatementClaimed)
                        .NOTIFICATIONABTNUMBERS = V3_CopyArray(Of ST3V3.ABTNOTIFICATIONNUMBERDET)(itemService.V4_getAbatementNotifications)
                        .PROVISIONALLYASSESSED = V3_Boolean(itemService.V4_getProvisionallyAssessed)
                        ' V3_Copy moves the String properties of the V4 order object into the V3
                        ' class; Nothing gives Nothing.
                        .PAORDERNOS = V3_Copy(Of ST3V3.PAORDERNOS)(itemService.V4_getProvisionalAssOrder)

                        Dim xobjProvider As New ST3V3.SERVICEPROVIDER
                        ' The amounts come from the service's own calculators, which build their
                        ' V3 rows themselves; only the wrapper object is made here.
                        xobjProvider.SERVICETAXPAYABLE = itemService.ProviderCalculator.get_ServiceTaxPayable_Ver3
                        .SERVICEPROVIDER = xobjProvider

                        Dim xobjReceipt As New ST3V3.SERVICERECEPIENT
                        xobjReceipt.SERVICETAXPAYABLERECEPIENT = itemService.ReceiverCalculator.get_ServiceTaxReceivable_Ver3
                        .SERVICERECEPIENT = xobjReceipt
                    End With
                    .PAYABLESERVICE = _payS
                End With
                xlistTaxableservice.Add(xobjTaxableService)
            Next
            xRETURN.TAXABLESERVICES = xlistTaxableservice.ToArray

            'Part C
            Dim advPayment As New ST3V3.ADVANCEPAYMENT
            With advPayment
                ' V3_Rows reads C1_Fourth, C1_Fifth, C1_Sixth and C1_Total for monthly payers
                ' (four entries) or C1_Second and C1_Total for the others (two entries).
                .ADVANCEPAYMENTAMOUNTDEPOSITEDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartC, "C1")
                .ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartC, "C2")
                .ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartC, "C3")
            End With
            xRETURN.ADVANCEPAYMENT = advPayment

            'Part D, E, F, G
            Dim payS As New ST3V3.PAIDSERVICE
            xRETURN.PAIDSERVICE = payS

            Dim Std As New ST3V3.STPAID
            With Std
                ' Parts D, E and F each build their own V3 arrays through matching getter names,
                ' so the three blocks differ only in the part used and in the first two getters.
                .CASHS = PartD.getServiceTaxPaidInCash_Ver3
                .CENVATCRS = PartD.getServiceTaxPaidByCenvatCredit_Ver3
                .TAXRULESIXONEAS = PartD.getTaxRuleSixOneAs_Ver3
                .RULE63EXCESSPAIDEARLIERADJS = PartD.getExcessPaidEarlierAdjusts6_3_Ver3
                .RULE64AEXCESSPAIDEARLIERADJS = PartD.getExcessPaidEarlierAdjusts4A_Ver3
                .RULE64CEXCESSPAIDEARLIERADJS = PartD.getExcessPaidEarlierAdjusts4C_Ver3
                .BOOK_GOVT_DEPT_ADJS = PartD.getBookGovtDeptAdjs_Ver3
                .TOTALTAXPAIDS = PartD.getTotalTaxPaids_Ver3
            End With
            payS.STPAID = Std

            Dim EduStd As New ST3V3.EDCESSPAID
            With EduStd
                .CASHS = PartE.getEduCessPaidInCash_Ver3
                .CENVATCRS = PartE.getEduCessPaidByCenvatCredit_Ver3
                .TAXRULESIXONEAS = PartE.getTaxRuleSixOneAs_Ver3
                .RULE63EXCESSPAIDEARLIERADJS = PartE.getExcessPaidEarlierAdjusts6_3_Ver3
                .RULE64AEXCESSPAIDEARLIERADJS = PartE.getExcessPaidEarlierAdjusts4A_Ver3
                .RULE64CEXCESSPAIDEARLIERADJS = PartE.getExcessPaidEarlierAdjusts4C_Ver3
                .BOOK_GOVT_DEPT_ADJS = PartE.getBookGovtDeptAdjs_Ver3
                .TOTALTAXPAIDS = PartE.getTotalTaxPaids_Ver3
            End With
            payS.EDCESSPAID = EduStd

            Dim HigherEd As New ST3V3.HIGHEREDCESSPAID
            With HigherEd
                .CASHS = PartF.getSHECessPaidInCash_Ver3
                .CENVATCRS = PartF.getSHECessPaidByCenvatCredit_Ver3
                .TAXRULESIXONEAS = PartF.getTaxRuleSixOneAs_Ver3
                .RULE63EXCESSPAIDEARLIERADJS = PartF.getExcessPaidEarlierAdjusts6_3_Ver3
                .RULE64AEXCESSPAIDEARLIERADJS = PartF.getExcessPaidEarlierAdjusts4A_Ver3
                .RULE64CEXCESSPAIDEARLIERADJS = PartF.getExcessPaidEarlierAdjusts4C_Ver3
                .BOOK_GOVT_DEPT_ADJS = PartF.getBookGovtDeptAdjs_Ver3
                .TOTALTAXPAIDS = PartF.getTotalTaxPaids_Ver3
            End With
            payS.HIGHEREDCESSPAID = HigherEd

            ' Part G rows G1 to G12, as the V4 file has them.
            Dim other As New ST3V3.OTHERAMTSPAID
            With other
                .REVCASHARREARS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G1")
                .REVCRARREARS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G2")
                .EDCESSCASHARREARS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G3")
                .EDCESSCRARREARS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G4")
                .HIGHEREDCESSCASHARREARS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G5")
                .HIGHEREDCESSCRARREARS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G6")
                .AMOUNT73APAIDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G7")
                .INTERESTPAIDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G8")
                .PENALTYPAIDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G9")
                .AMOUNTLATEFEEPAIDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G10")
                .SPECIFIEDAMOUNTPAIDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_ONE)(PartG, "G11")
                ' Only one specification entry is sent; If turns a Nothing text into an empty
                ' string, so Trim cannot fail on it.
                .PLEASESPECIFYS = {New ST3V3.T_GENERAL_DATA_SPEC With {.Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = If(PartG.G11_Specification, "").Trim}}
                ' The total line G12 uses T_GENERAL_DATA_THREE; V3_Rows is generic and late-bound,
                ' so it fills either row type with the same property names.
                .TOTALOTHPAIDS = V3_Rows(Of ST3V3.T_GENERAL_DATA_THREE)(PartG, "G12")
            End With
            payS.OTHERAMTSPAID = other

            'Part H
            Dim challSvc As New ST3V3.CHALLANSERVICE
            With challSvc
                ' Challans and source documents are built entirely by Part H.
                .CHALLANNUMBERS = PartH.getChallanPeriodNoAndAmount_Ver3
                .SOURCEDOCUMENTDETAILS = PartH.getSourceDocumentDetails_Ver3
            End With
            xRETURN.CHALLANSERVICE = challSvc

            'Part I
            Dim cenvat As New ST3V3.CENVAT
            With cenvat
                .PROVIDINGEXEMPTEDNONTAXABLESERVICE = V3_Boolean(PartI12.ExcemptedOrNonTaxableItem)
                .MANUFACTURINGEXEMPTEDGOODS = V3_Boolean(PartI12.ExcemptedExcisableGoodsItem)
                .MNTNGSEPRECPTCNSMPTNACCT = V3_Boolean(PartI12.MaintainingSepAccItem)
                .RULESIXTHREEONE = V3_Boolean(PartI12.PayingAmntEqualTo6PercItem)
                .RULESIXTHREETWO = V3_Boolean(PartI12.PayingAmntEqualToCenvatItem)
                .RULESIXTHREETHREE = V3_Boolean(PartI12.CenvatMainainSepAccItem)
                .AMOUNTPAYABLECENVATCREDIT63A = PartI12.getAmountPayableUnderRule6_3A_Ver3
                .CENVATCRSTCE = PartI31.getCenvatTakenAndUtilised_Ver3
                .CENVATCREDUCESS = PartI32.getEduCessTakenAndUtilised_Ver3
                .CENVATCRSHEEDUCESS = PartI33.getSHECessTakenAndUtilised_Ver3
            End With
            xRETURN.CENVAT = cenvat

            'Part J, K
            Dim distr As New ST3V3.DISTRIBUTOR
            With distr
                ' Distributor credits come from Part J and the memorandum from Part K; all are
                ' read as already built V3 objects.
                .STCECENVATCRS = PartJ.getServiceTaxDistributed_Ver3
                .EDUCESSCENVATCRS = PartJ.getEduCessDistributed_Ver3
                .SHECESSCENVATCRS = PartJ.getSHECDistributed_Ver3
                .SELFASSESSMENTMEMORANDUM = PartK.getSelfAssessmentMemo_Ver3
            End With
            xRETURN.DISTRIBUTOR = distr

            ' The name is the output folder, the trimmed STC number and a time stamp of month,
            ' day, four-digit year, 12-hour hour, minutes, seconds and AM/PM designator; two runs
            ' within the same second build the same name.
            xmlPath = String.Format("{0}\{1}_{2}.xml", clsGlobals.MySettings.XmlSettings.XmlOutputLocation, Me.PartA.STCNumber.Trim, DateTime.Now.ToString("MMddyyyyhhmmsstt"))
            Dim errDeserial As String = ""
            ' Serialize reports failure by returning False and filling errDeserial; throwing here
            ' sends that text to the Catch, so the success box below is never shown.
            If Not xmlACES.Serialize(xmlPath, xmlACES, errDeserial) Then
                Throw New Exception(errDeserial)
            End If
            ' Where there is no Explorer (Mono) the file is still reported.
            Try : System.Diagnostics.Process.Start("Explorer.exe", "/select," & xmlPath) : Catch exExplorer As System.ComponentModel.Win32Exception : End Try
            MessageBox.Show(" Xml file creation succeeded !" & System.Environment.NewLine & "See: " & xmlPath & System.Environment.NewLine, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' An extra box tells a developer under the debugger which schema was used.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Created in Version 3 (THREE)")
            End If
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V3_FillClassesAndGenerateXmlVer3_JulSep2012_2013 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show(String.Format("Error occurred while creating xml file{0}{1}{0}Please try again.", Environment.NewLine, xmlPath), "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End If
            Return False
        End Try
    End Function

    ''' <summary>Fills the header in place; errors are shown and rethrown, so no XML is written.</summary>
    Private Sub V3_fill_HEADERDATA(ByVal xHeaderdata As ST3V3.HEADERDATA)
        Try
            ' Only the exact text "Original Return" marks an original return; any other value,
            ' empty included, marks it as revised.
            If PartA.ReturnType = "Original Return" Then
                xHeaderdata.ORIGINALRETIND = ST3V3.ORIGINALRETIND.Yes
                xHeaderdata.REVISEDRETIND = ST3V3.REVISEDRETIND.No
            Else
                xHeaderdata.ORIGINALRETIND = ST3V3.ORIGINALRETIND.No
                xHeaderdata.REVISEDRETIND = ST3V3.REVISEDRETIND.Yes
            End If
            ' A Nothing STC number throws here, which is shown below and rethrown to the caller.
            xHeaderdata.STCNUMBER = PartA.STCNumber.Trim
            xHeaderdata.ASSESSEENAME = ""

            Dim year As New ST3V3.FINANCIALYEAR
            year.Value = PartA.FinancialYear.Trim
            xHeaderdata.FINANCIALYEAR = year

            ' Schema THREE knows one period only.
            Dim retpd As New ST3V3.RETURNPERIOD
            ' The period is fixed, whatever Part A says, because this builder serves the
            ' July-September return only.
            retpd.Value = ST3V3.ST_RETURNPERIOD.JulySeptember
            xHeaderdata.RETURNPERIOD = retpd

            ' Only the exact text "Yes" marks a large taxpayer; anything else gives No.
            If Me.PartA.LargeTaxPayer = "Yes" Then
                xHeaderdata.LARGETAXPAYER = ST3V3.LARGETAXPAYER.Yes
            Else
                xHeaderdata.LARGETAXPAYER = ST3V3.LARGETAXPAYER.No
            End If
            xHeaderdata.LTUCITY = ""
            xHeaderdata.PREMISESCODE = ""

            ' Both the old and the new wording of these two constitutions map to the same schema
            ' value.
            Select Case PartA.Constitution
                Case Cons_ProprietorshipIndividual_Old, Cons_ProprietorshipIndividual_New
                    xHeaderdata.ASSESSEECONSTITUTION = ST3V3.T_ASSESSEECONSTITUTION.ProprietorshipIndividual
                Case Cons_LimitedLiabilityPartnership_Old, Cons_LimitedLiabilityPartnership_New
                    xHeaderdata.ASSESSEECONSTITUTION = ST3V3.T_ASSESSEECONSTITUTION.LimitedLiabilityPartnership
                Case Else
                    ' The other texts are those of the list; their item carries the value.
                    Dim Item As clsAcesListItem = ConstitutionList.FirstOrDefault(Function(i) i.DisplayItem = PartA.Constitution)
                    xHeaderdata.ASSESSEECONSTITUTION = CType(Item.ValueItem, ST3V3.T_ASSESSEECONSTITUTION)
            End Select
        Catch ex As Exception
            ' The box is shown before the rethrow, so on a header error the user sees this box and
            ' then the caller's error box.
            MessageBox.Show("V3.fill_HEADERDATA " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

    ''' <summary>"Yes" (or a V4 Yes) gives Yes; anything else No.</summary>
    Private Shared Function V3_Boolean(ByVal Value As Object) As ST3V3.AT_BOOLEAN
        ' The test is case-sensitive after trimming: " Yes " gives Yes, "yes" gives No; any object
        ' is compared by its ToString text.
        If Value IsNot Nothing AndAlso Value.ToString.Trim = "Yes" Then Return ST3V3.AT_BOOLEAN.Yes
        Return ST3V3.AT_BOOLEAN.No
    End Function

    ''' <summary>
    ''' The rows of one return line (Part C or G) as V3 data: July, August and September (the
    ''' fourth to sixth columns) for monthly payers, the quarter (second column) for the others,
    ''' then the total; the same layout as the parts' own *_Ver3 builders.
    ''' </summary>
    Private Function V3_Rows(Of T As New)(ByVal Part As Object, ByVal Row As String) As T()
        Dim Rows As New List(Of T)
        ' Monthly payers send three month columns, the others the single quarter column; the total
        ' row is always added after them.
        Dim Columns() As String = If(ReturnUnitPeriod = enReturnUnitPeriod.Monthly, New String() {"_Fourth", "_Fifth", "_Sixth"}, New String() {"_Second"})
        For i As Integer = 0 To Columns.Length - 1
            Dim Item As Object = New T
            ' Duration gets the column index (0, 1, 2 for months, 0 for a quarter), set late-bound
            ' on the Object, which needs Option Strict Off as set at the top of the file.
            Item.Duration = i
            Item.DurationSpecified = True
            Item.DescriptionSpecified = False
            ' CallByName reads a property such as "G8_Fifth" from the part by name, so a renamed
            ' property fails only at run time; "F0" writes a whole number, e.g. 1234.6 gives
            ' "1235".
            Item.Value = CDbl(CallByName(Part, Row & Columns(i), CallType.Get)).ToString("F0")
            Rows.Add(Item)
        Next
        ' The total row carries no duration; instead Description 0 is sent and flagged as
        ' specified, the reverse of the month rows.
        Dim Total As Object = New T
        Total.DurationSpecified = False
        Total.Description = 0
        Total.DescriptionSpecified = True
        ' The total is read from the part's own _Total property, not summed here, so it can differ
        ' from the rows if the part does.
        Total.Value = CDbl(CallByName(Part, Row & "_Total", CallType.Get)).ToString("F0")
        Rows.Add(Total)
        Return Rows.ToArray
    End Function

    ''' <summary>A V3 object with the String properties of a V4 one of the same shape.</summary>
    Private Shared Function V3_Copy(Of T As New)(ByVal Source As Object) As T
        If Source Is Nothing Then Return Nothing
        Dim Target As New T
        ' Only writable String properties of the target are set, and only when the source has a
        ' property of the same name; all others keep the values New T gives them.
        For Each Prop In GetType(T).GetProperties
            Dim SourceProp = Source.GetType.GetProperty(Prop.Name)
            If SourceProp IsNot Nothing AndAlso Prop.PropertyType Is GetType(String) AndAlso Prop.CanWrite Then Prop.SetValue(Target, SourceProp.GetValue(Source, Nothing), Nothing)
        Next
        Return Target
    End Function

    ''' <summary>
    ''' Copies each item of a V4 list into a new V3 object through V3_Copy; Nothing gives Nothing
    ''' and an empty list gives an empty array.
    ''' </summary>
    Private Shared Function V3_CopyArray(Of T As New)(ByVal Source As IEnumerable) As T()
        If Source Is Nothing Then Return Nothing
        Return (From Item As Object In Source Select V3_Copy(Of T)(Item)).ToArray
    End Function

End Class
