Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports System.IO
Imports EvsaTia.clsDBClass
Imports EvsaTia.myHtmlDocTable
Imports System.Text
Imports mshtml

Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Declared WithEvents so that ieEChallanObj_DocumentComplete receives this browser's page-load
    ''' events. PrepareElectronicChallan assigns a new browser object on each call. After that, only
    ''' the newest window's events reach the handler, and an earlier window stays open but is no
    ''' longer handled here.
    ''' </summary>
    Private WithEvents ieEChallanObj As SHDocVw.InternetExplorer

    ''' <summary>
    ''' Raised by PartI31 when its utilized education cess Cenvat row changes. The handler only
    ''' forwards to TransferUtilizedEduCessCenvatRowToI32, so I32 is refreshed on each such change.
    ''' Because of the Handles clause, it fires only for the object currently held in m_PartI31.
    ''' </summary>
    Private Sub PartI31_EduCessCenvatUtilizedRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_PartI31.EduCessCenvatUtilizedRowChanged
        Me.TransferUtilizedEduCessCenvatRowToI32()

    End Sub


    ''' <summary>
    ''' Counterpart of the education cess handler above. A change to the utilized SHE cess Cenvat
    ''' row in PartI31 is copied on to I33 through TransferUtilizedSHECessCenvatRowToI33.
    ''' </summary>
    Private Sub PartI31_SHECessCenvatUtilizedRowChanged(sender As Object, e As EventArgs) Handles m_PartI31.SHECessCenvatUtilizedRowChanged
        Me.TransferUtilizedSHECessCenvatRowToI33()

    End Sub

    ''' <summary>
    ''' Keeps LateFeeFinder.ReturnDate equal to PartK.AssessmentDate each time the date changes.
    ''' Unlike the debugger-only boxes elsewhere in this class, a failure here shows a message box
    ''' to the user in every run. One such failure is LateFeeFinder being Nothing.
    ''' </summary>
    Private Sub PartK_AssessmentDateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_PartK.AssessmentDateChanged
        Try
            Me.LateFeeFinder.ReturnDate = Me.PartK.AssessmentDate
        Catch ex As Exception
            MessageBox.Show("On PartK Date Change " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Stamps a row being added to the service list with the return's ReturnPeriod, on the row and
    ''' on both its calculators. The method has no Handles clause, so it runs only where it is
    ''' attached with AddHandler. When e.NewObject is Nothing or not a clsServicePart, TryCast
    ''' yields Nothing and the first assignment throws. That exception is shown only under a
    ''' debugger and otherwise passes silently.
    ''' </summary>
    Private Sub m_ServicePart_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs)
        Try
            Dim ServiceRow As clsServicePart = TryCast(e.NewObject, clsServicePart)
            ServiceRow.ReturnPeriod = Me.ReturnPeriod
            ServiceRow.ProviderCalculator.ReturnPeriod = Me.ReturnPeriod
            ServiceRow.ReceiverCalculator.ReturnPeriod = Me.ReturnPeriod

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(ex.Message, "Warnings", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Acts only on ItemAdded, so edits, deletions and resets pass through untouched. On each
    ''' addition it walks every row, not only the new one. Adding a fifth row therefore re-stamps
    ''' all five with the return's FinancialYear, ReturnUnitPeriod, ReturnPeriod and
    ''' auto-calculation flags. Like m_ServicePart_AddingNew, it has no Handles clause and depends
    ''' on AddHandler.
    ''' </summary>
    Private Sub ServicePart_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        ' With ServicePart Nothing the event is ignored, because the For Each below would
        ' otherwise throw.
        If IsNothing(Me.ServicePart) = False Then
            Select Case e.ListChangedType
                Case ListChangedType.ItemAdded
                    Dim m_servicePart As clsServicePart
                    For Each m_servicePart In Me.ServicePart
                        m_servicePart.FinancialYear = Me.FinancialYear

                        ' Unit period and period go to the row and to both its provider and
                        ' receiver calculators, so all three hold the return's values before
                        ' InitNew can run.
                        m_servicePart.ReturnUnitPeriod = Me.ReturnUnitPeriod
                        m_servicePart.ProviderCalculator.ReturnUnitPeriod = Me.ReturnUnitPeriod
                        m_servicePart.ReceiverCalculator.ReturnUnitPeriod = Me.ReturnUnitPeriod

                        m_servicePart.ReturnPeriod = Me.ReturnPeriod
                        m_servicePart.ProviderCalculator.ReturnPeriod = Me.ReturnPeriod
                        m_servicePart.ReceiverCalculator.ReturnPeriod = Me.ReturnPeriod

                        ' Rows already initialized are skipped, so the repeated walk over old rows
                        ' on each addition does not run InitNew on them a second time.
                        If m_servicePart.Initialized() = False Then
                            m_servicePart.InitNew()
                        End If

                        ' Reverse-charge and abatement auto-calculation are switched off on every
                        ' row each time any row is added, even where they had been on. The payable
                        ' flags that follow are copied from the return's own settings instead.
                        m_servicePart.ProviderCalculator.AutoCalcReverseCharge = False
                        m_servicePart.ReceiverCalculator.AutoCalcReverseCharge = False

                        m_servicePart.ProviderCalculator.AutoCalcAbatement = False
                        m_servicePart.ReceiverCalculator.AutoCalcAbatement = False

                        m_servicePart.ProviderCalculator.AutoCalcSTPayable = Me.AutoCalcSTPayable
                        m_servicePart.ReceiverCalculator.AutoCalcSTPayable = Me.AutoCalcSTPayable

                        m_servicePart.ProviderCalculator.AutoCalcEduCessPayable = Me.AutoCalcEduCessPayable
                        m_servicePart.ReceiverCalculator.AutoCalcEduCessPayable = Me.AutoCalcEduCessPayable

                        m_servicePart.ProviderCalculator.AutoCalcSHECPayable = Me.AutoCalcSHECPayable
                        m_servicePart.ReceiverCalculator.AutoCalcSHECPayable = Me.AutoCalcSHECPayable


                        m_servicePart.ProviderCalculator.AutoCalcSBCessPayable = Me.AutoCalcSBCessPayable
                        m_servicePart.ReceiverCalculator.AutoCalcSBCessPayable = Me.AutoCalcSBCessPayable

                        m_servicePart.ProviderCalculator.AutoCalcKrishiKalyanPayable = Me.AutoCalcKrishiKalyanPayable
                        m_servicePart.ReceiverCalculator.AutoCalcKrishiKalyanPayable = Me.AutoCalcKrishiKalyanPayable

                        m_servicePart.ProviderCalculator.UseAdvaloremPercentInReverseChargeCalculation = Me.UseAdvaloremPercentInReverseChargeCalculation
                        m_servicePart.ReceiverCalculator.UseAdvaloremPercentInReverseChargeCalculation = Me.UseAdvaloremPercentInReverseChargeCalculation

                    Next
            End Select
        End If

    End Sub

    ''' <summary>
    ''' AssesseeDatabaseRow stores the SQL CE AssesseeDB record associated with this 
    ''' current object. Used to update ST3 CalculatorDB
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Not saved with the return: the row is looked up when the return is opened.</remarks>
    <XmlIgnore()> Property AssesseeDatabaseRow() As clsAssesseeInfo
        Get
            ' Read by PrepareGARChallan for the address, phone, PIN and jurisdiction fields of
            ' each challan. While it is Nothing, those fields are left unset.
            Return _AssesseeDatabaseRow
        End Get
        Set(ByVal value As clsAssesseeInfo)
            _AssesseeDatabaseRow = value
        End Set
    End Property

    ''' <summary>
    ''' Opens a visible Internet Explorer window through COM and starts navigation to the e-payment
    ''' page. It then records STCNumber so ieEChallanObj_DocumentComplete can put it into the page's
    ''' assesseeCode element. True means the window was created and navigation started; the page
    ''' loads later and is filled by the event handler. On failure the stored code is cleared so a
    ''' late load fills nothing, and False is returned.
    ''' </summary>
    Public Function PrepareElectronicChallan() As Boolean
        Dim FuncResult As Boolean
        Try
            ' Creating the COM browser is tried a second time if the first attempt throws. A
            ' second failure goes to the outer Catch, and the method returns False.
            Try
                Me.ieEChallanObj = New SHDocVw.InternetExplorerClass
            Catch ex1 As Exception
                Debug.Print(ex1.Message)
                Me.ieEChallanObj = New SHDocVw.InternetExplorerClass
            End Try

            Me.ieEChallanObj.Visible = True
            Me.ieEChallanObj.Navigate2("https://cbec-easiest.gov.in/EST/InputPageForEPaymentServlet")

            ' Stored after Navigate2 and read by the DocumentComplete handler on each page load in
            ' this window.
            Me._eChallanAssesseSTC = Me.STCNumber
            FuncResult = True
        Catch ex As Exception
            Me._eChallanAssesseSTC = ""
            If Debugger.IsAttached Then
                MessageBox.Show("PrepareElectronicChallan " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            FuncResult = False
        End Try
        Return FuncResult

    End Function


    ''' <summary>
    ''' DocumentComplete fires for each completed load in the window, including frames and any later
    ''' page the user opens, and each time it tries to set assesseeCode. On a page without that
    ''' element, getElementById returns Nothing and the assignment throws. The error is shown only
    ''' under a debugger, so the user sees nothing.
    ''' </summary>
    Private Sub ieEChallanObj_DocumentComplete(ByVal pDisp As Object, ByRef URL As Object) Handles ieEChallanObj.DocumentComplete
        Try
            ' A failed PrepareElectronicChallan clears the stored code, and this check then skips
            ' the fill.
            If Me._eChallanAssesseSTC.Equals(String.Empty) = False Then
                ' The document is reached through IHTMLDocument2 and then cast to HTMLDocument,
                ' whose getElementById is used below.
                Dim htmlDoc2 As mshtml.IHTMLDocument2 = CType(Me.ieEChallanObj.Document, mshtml.IHTMLDocument2)
                Dim myHTMLDoc As mshtml.HTMLDocument = CType(htmlDoc2, mshtml.HTMLDocument)
                myHTMLDoc.getElementById("assesseeCode").innerText = Me._eChallanAssesseSTC

            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(" EChallan Document Complete " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ChallanGAR7 from scratch, with one GAR-7 challan per ServicePart row in row order.
    ''' The first challan built takes the return-level deductions from PartC and PartI31. The first
    ''' row that reaches the PartG block takes interest, penalty and late fee, and later challans
    ''' carry their row's own totals. A row that throws is left out and its message collected, and
    ''' all such messages are shown together after the loop. False is returned only when something
    ''' outside the per-row Try fails, such as ServicePart being Nothing.
    ''' </summary>
    Public Function PrepareGARChallan() As Boolean


        Dim FuncResult As Boolean
        Try
            If IsNothing(Me.ChallanGAR7) = True Then
                Me.ChallanGAR7 = New List(Of clsChallanGAR7)
            End If
            ' Clearing first makes a repeat call replace the earlier challans instead of adding to
            ' them. The Count = 0 tests below also rely on the list being empty when the loop
            ' starts.
            Me.ChallanGAR7.Clear()
            Dim TotalFiled As Double
            TotalFiled = 0
            Dim IsWithInterestDeductionPenaltyFilled As Boolean
            IsWithInterestDeductionPenaltyFilled = False
            Dim AllWarnings As New System.Text.StringBuilder("")

            For P = 0 To ServicePart.Count - 1
                Dim ServicePartItem As clsServicePart = ServicePart.Item(P)

                Try
                    ' Row totals are refreshed before any of them are read into the challan. If
                    ' this throws, the row gets no challan and only its message is collected.
                    ServicePartItem.UpdatePayablesValues()
                    Dim StGARItem As New clsChallanGAR7
                    With StGARItem
                        .FinancialYear = Me.PartA.FinancialYear
                        .ReturnFileName = Me.ReturnFileName
                        .Name = Me.AssesseeName
                        .AssesseeCode = Me.STCNumber
                        .AssesseeCode = Me.STCNumber
                        ' Address and jurisdiction come from the assessee database row when it is
                        ' set, upper-cased. Without it, these fields keep whatever a new
                        ' clsChallanGAR7 starts with.
                        If IsNothing(Me.AssesseeDatabaseRow) = False Then
                            .Address = UCase(Me.AssesseeDatabaseRow.Address)
                            .Phone = UCase(Me.AssesseeDatabaseRow.Phone)
                            .PinCode = UCase(Me.AssesseeDatabaseRow.PIN)
                            .CommisName = UCase(Me.AssesseeDatabaseRow.Comment)
                            .CommisCode = UCase(Me.AssesseeDatabaseRow.Commissionerate)
                            .DivisionCode = UCase(Me.AssesseeDatabaseRow.Division)
                            .RangeCode = UCase(Me.AssesseeDatabaseRow.Range)
                        End If

                        'The table from where data is extracted to build up the Sevice Tax row has columns like -- TaxType, AccountCode, TaxTypeName
                        .AccCodeSTPayable = ServicePartItem.ServiceDataBaseRow.AcCodeSTPayable

                        'EduCess
                        .AccCodeEduCess = ServicePartItem.ServiceDataBaseRow.AcCodeEduCess

                        'SHEC
                        .AccCodeSHEC = ServicePartItem.ServiceDataBaseRow.AcCodeSHECess

                        'Swachh bharat
                        .AccCodeSWACHHBHARAT = "00441493"

                        'Krishi Kalyan
                        .AccCodeKRISHIKALYAN = "00441509"

                        ' Reset for each row so that AmountTotal covers only this challan's
                        ' amounts.
                        TotalFiled = 0
                        .AmountSTPayable = ServicePartItem.ServiceTaxPayableTotal
                        ' Count = 0 holds only until the first challan is added, so the PartC and
                        ' PartI31 deductions are taken once, from the first row that succeeds.
                        ' With PartC.C1_Total 2000 and a PartI31 credit of 3000, a first-row
                        ' payable of 10000 gives 5000, while a second row of 8000 stays 8000. If
                        ' the first row throws before Add, the next row takes the deductions.
                        ' Nothing keeps the result from going below zero: 1000 less a C1 of 2000
                        ' gives -1000.
                        If Me.ChallanGAR7.Count = 0 AndAlso IsNothing(Me.PartC) = False Then
                            .AmountSTPayable = .AmountSTPayable - Me.PartC.C1_Total
                        End If
                        ' Only service tax is reduced by the PartI31 Cenvat credit. The cess
                        ' amounts below are reduced by PartC figures alone.
                        If Me.ChallanGAR7.Count = 0 AndAlso IsNothing(Me.PartI31) = False Then
                            .AmountSTPayable = .AmountSTPayable - Me.PartI31.PaidSectionCenvatCreditServiceTaxTotal.TotalColumn
                        End If
                        TotalFiled = TotalFiled + .AmountSTPayable


                        .AmountEduCess = ServicePartItem.EduCessPayableTotal
                        If Me.ChallanGAR7.Count = 0 AndAlso IsNothing(Me.PartC) = False Then
                            .AmountEduCess = .AmountEduCess - Me.PartC.C2_Total
                        End If
                        TotalFiled = TotalFiled + .AmountEduCess

                        .AmountSHEC = ServicePartItem.SHECessPayableTotal
                        If Me.ChallanGAR7.Count = 0 AndAlso IsNothing(Me.PartC) = False Then
                            .AmountSHEC = .AmountSHEC - Me.PartC.C3_Total
                        End If
                        TotalFiled = TotalFiled + .AmountSHEC

                        ' Swachh Bharat is reduced by PartC.C1_1_Total on the first challan.
                        ' Krishi Kalyan, just below, takes the row total with no deduction.
                        .AmountSWACHHBHARAT = ServicePartItem.SwachhCessPayableTotal
                        If Me.ChallanGAR7.Count = 0 AndAlso IsNothing(Me.PartC) = False Then
                            .AmountSWACHHBHARAT = .AmountSWACHHBHARAT - Me.PartC.C1_1_Total
                        End If
                        TotalFiled = TotalFiled + .AmountSWACHHBHARAT

                        .AmountKRISHIKALYAN = ServicePartItem.KrishiCessPayableTotal
                        TotalFiled = TotalFiled + .AmountKRISHIKALYAN

                        ' Interest, penalty and late fee go on one challan only. The flag is set
                        ' inside this block, before the challan is added. If PartG is Nothing, the
                        ' read throws and the flag stays False, so every following row retries and
                        ' fails the same way, adding one identical warning per row. If a line
                        ' after this block throws, the flag is already True and no challan carries
                        ' these amounts.
                        If IsWithInterestDeductionPenaltyFilled = False Then
                            .AccCodeInterest = ServicePartItem.ServiceDataBaseRow.AcCodeInterest
                            .AccCodePenalty = ServicePartItem.ServiceDataBaseRow.AcCodePenalty
                            .AccCodeLateFee = ServicePartItem.ServiceDataBaseRow.AcCodeDeductions
                            .AmountInterest = Me.PartG.G8_Total
                            TotalFiled = TotalFiled + Me.PartG.G8_Total
                            .AmountPenalty = Me.PartG.G9_Total
                            TotalFiled = TotalFiled + Me.PartG.G9_Total
                            .AmountLateFee = Me.PartG.G10_Total
                            TotalFiled = TotalFiled + Me.PartG.G10_Total

                            IsWithInterestDeductionPenaltyFilled = True
                        End If

                        ' AmountTotal is the sum of the five tax amounts, plus interest, penalty
                        ' and late fee on the challan that carries them. For example, 5000 service
                        ' tax, 100 education cess, 50 SHE cess, no other tax and interest of 200
                        ' give 5350.
                        .AmountTotal = TotalFiled
                        .OrderNo = ""
                        .DrawDateDTP = Now
                        .BankName = ""
                        .ServiceName = ServicePartItem.SubClause & ": " & ServicePartItem.ServiceName

                    End With
                    Me.ChallanGAR7.Add(StGARItem)

                Catch ex As Exception
                    AllWarnings.AppendLine(ex.Message)
                End Try
            Next
            ' Failing rows are reported together in one box after the loop. Messages that are
            ' blank after trimming show no box.
            If AllWarnings.ToString.Trim.Length > 0 Then
                MessageBox.Show(AllWarnings.ToString, "Warnings", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If


            FuncResult = True
        Catch ex As Exception
            MessageBox.Show("PrepareGARChallan " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            FuncResult = False
        End Try
        Return FuncResult

    End Function

    ''' <summary>
    ''' Serialize the clsReturn object to the filesystem based
    ''' on the name of the STCNumber and FinancialYear 
    ''' </summary>
    ''' <param name="exMessage"></param>
    ''' <returns>True or False based on extent of success.  If success
    ''' in serialization No exception message is returned.
    ''' </returns>
    ''' <remarks></remarks>
    Public Function Serialize(Optional ByRef exMessage As String = "") As Boolean
        ' Declared outside the Try so the Finally block can close whichever streams were opened.
        Dim xmlSer As XmlSerializer = Nothing
        Dim cryptStream As CryptoStream = Nothing
        Dim fileStrm As FileStream = Nothing

        Dim key() As Byte
        Dim IV() As Byte

        Dim utf8Enc As UTF8Encoding = New UTF8Encoding
        ' The same key and IV literals are built again in getContent and writeDecrContent, and all
        ' three must stay identical or files written here cannot be read back. TripleDES accepts
        ' only 16- or 24-byte keys and an 8-byte IV, so changing a literal's byte length makes
        ' CreateEncryptor throw.
        key = (utf8Enc.GetBytes("SIXTEENLENGHTSTR"))
        IV = (utf8Enc.GetBytes("EIGHTCHR"))

        Try
            Dim tdesProvider As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider
            Dim encryptor As ICryptoTransform = tdesProvider.CreateEncryptor(key, IV)

            ' FileMode.Create empties an existing file of that name at once. A failure later in
            ' this method therefore leaves a partial file in place of the earlier content.
            fileStrm = New FileStream(Me.ReturnFileName, FileMode.Create)
            cryptStream = New CryptoStream(fileStrm, encryptor, CryptoStreamMode.Write)

            ' XmlSerializer writes the public read/write members of clsReturn. Members marked
            ' XmlIgnore, such as AssesseeDatabaseRow, are not in the file.
            xmlSer = New XmlSerializer(GetType(clsReturn))
            xmlSer.Serialize(cryptStream, Me)

            ' Closing the CryptoStream writes the final padded block, and the file stream is
            ' closed after it. Skipping that first Close would leave the file without its last
            ' block, and decryption would then fail.
            cryptStream.Close()
            fileStrm.Close()

            Return True
        Catch ex As Exception
            ' The caller learns of a failure through the False result and exMessage. The box
            ' appears only under a debugger.
            exMessage = ex.Message
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Serialize ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
            Return False
        Finally
            ' Note - the "finally" clause is always called regardless of
            ' whether or not an exception occurs.

            Try
                ' The streams are closed again here in case the Try stopped before its own Close
                ' calls. Each close sits in its own Try with an empty Catch, so a failure closing
                ' the CryptoStream does not stop the file stream from being closed.
                If (cryptStream IsNot Nothing) Then cryptStream.Close()
            Catch exCry As Exception

            End Try
            Try
                If (cryptStream IsNot Nothing) Then cryptStream = Nothing
                If (fileStrm IsNot Nothing) Then
                    fileStrm.Close()
                    fileStrm = Nothing
                End If
            Catch exFin As Exception

            End Try



        End Try
    End Function

    ''' <summary>
    ''' Decrypts and returns the Content of the Xml return file
    ''' </summary>
    ''' <param name="FileName">The FileName to be decrypted</param>
    ''' <returns>The decrypted clear content of the Xml file</returns>
    ''' <remarks></remarks>
    Friend Shared Function getContent(ByVal FileName As String) As String

        Dim decryptor As ICryptoTransform
        Dim cryptStream As CryptoStream = Nothing
        Dim fileStrm As FileStream = Nothing
        Dim strReader As StreamReader

        Dim key() As Byte
        Dim IV() As Byte

        Dim utf8Enc As UTF8Encoding = New UTF8Encoding
        key = (utf8Enc.GetBytes("SIXTEENLENGHTSTR"))
        IV = (utf8Enc.GetBytes("EIGHTCHR"))

        Dim tdesProvider As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider
        decryptor = tdesProvider.CreateDecryptor(key, IV)
        ' The file is opened before the Try, so a missing or locked file throws straight to the
        ' caller with nothing to close. FileShare.ReadWrite lets the file be read while another
        ' handle has it open for writing.
        fileStrm = New FileStream(FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Try
            cryptStream = New CryptoStream(fileStrm, decryptor, CryptoStreamMode.Read)

            strReader = New StreamReader(cryptStream)
            ' ReadToEnd returns the whole decrypted text. There is no Catch, so a wrong key or a
            ' damaged file surfaces to the caller as an exception, after the Finally below has
            ' closed the streams.
            Return strReader.ReadToEnd
        Finally
            Try
                ' The nested Finally closes the file stream even when closing the CryptoStream
                ' throws.
                If cryptStream IsNot Nothing Then cryptStream.Close()
            Finally
                fileStrm.Close()
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Writes the decrypted content of the source file to output file.
    ''' First searches for string "</clsReturn>" and stops writing the output file 
    ''' if found, so that corrupted content in the file, if any, does not
    ''' get written in the output file.
    ''' </summary>
    ''' <param name="InFileName">The source filename</param>
    ''' <param name="OutFileName">The output filename</param>
    ''' <returns></returns>
    ''' <remarks>As Nov04,2018</remarks>
    Friend Shared Function writeDecrContent(ByVal InFileName As String, ByVal OutFileName As String) As Boolean

        Try


            Dim key() As Byte
            Dim IV() As Byte

            Dim utf8Enc As UTF8Encoding = New UTF8Encoding
            key = (utf8Enc.GetBytes("SIXTEENLENGHTSTR"))
            IV = (utf8Enc.GetBytes("EIGHTCHR"))


            '#-1-#
            Using tdesProvider As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider

                '#-2-#
                Using decryptor As ICryptoTransform = tdesProvider.CreateDecryptor(key, IV)

                    '#-3-#
                    Using fileStrm As FileStream = New FileStream(InFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)

                        '#-4-#
                        Using cryptStream As CryptoStream = New CryptoStream(fileStrm, decryptor, CryptoStreamMode.Read)

                            '#-5-
                            Using fileOStream As StreamWriter = New StreamWriter(OutFileName, False)

                                '#-6-
                                Using strReader As StreamReader = New StreamReader(cryptStream)
                                    ' Lines are copied one by one until the first closing tag. The
                                    ' line holding the tag is cut right after it, so
                                    ' "</clsReturn>xyz" is written as "</clsReturn>", and no later
                                    ' line is read. When no closing tag appears, every decrypted
                                    ' line is written.
                                    Dim Line As String
                                    ' Peek returns -1 at the end of the decrypted text, which ends
                                    ' the loop.
                                    Do While strReader.Peek <> -1
                                        Line = strReader.ReadLine
                                        If Line.Contains("</clsReturn>") = True Then
                                            Line = Line.Substring(0, Line.IndexOf("</clsReturn>") + "</clsReturn>".Length)
                                            fileOStream.WriteLine(Line)
                                            Exit Do
                                        End If

                                        ' ReadLine strips each line ending and WriteLine adds the
                                        ' platform newline, so the output's line endings can
                                        ' differ from the source's.
                                        fileOStream.WriteLine(Line)
                                    Loop
                                End Using
                            End Using
                        End Using
                    End Using
                End Using
            End Using

            ' Reached only when the whole Using chain has completed, with every stream and the
            ' transform already disposed.
            Return True
        Catch ex As Exception
            ' Both branches report the failure in a box, with the stack trace only under a
            ' debugger, and False is returned. An output file that was already created may hold
            ' the lines copied before the failure.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "writeDecrContent ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("write Content " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return False
        End Try

    End Function

End Class
