' Keeps a loaded return's dependent data in step with what the user edits. It rebuilds Part I31's
' SHE-cess CENVAT total from Part F and Part G. It pushes a changed financial year or return
' period into every service part, both of its calculators, and Part K. It asks the user to confirm
' the I 1.3.1 change. It also declares handler signatures, grid column enums and an event-args
' class that carries assessee details.
Imports System.ComponentModel

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

#Region "Form Members"
    Private frmServiceLookUp As frmAddServiceDialog
    Private frmExcemptionDlg As frmAddNotificDialog
    Private frmAbatementDlg As frmAbatementNotificDialog
#End Region

    Private Sub SYNC_SHECessCENVATwithPartI31()
        ' Two rows of six values are built: first the Part F F2 values, then the Part G G6 values.
        Dim MyCols As New clsReturnRow
        Try
            If ST3Return.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                MyCols.Add(ST3Return.PartF.F2_First, ST3Return.PartF.F2_Second, ST3Return.PartF.F2_Third, ST3Return.PartF.F2_Fourth, ST3Return.PartF.F2_Fifth, ST3Return.PartF.F2_Sixth)
                MyCols.Add(ST3Return.PartG.G6_First, ST3Return.PartG.G6_Second, ST3Return.PartG.G6_Third, ST3Return.PartG.G6_Fourth, ST3Return.PartG.G6_Fifth, ST3Return.PartG.G6_Sixth)
            Else
                MyCols.Add(ST3Return.PartF.F2_First, ST3Return.PartF.F2_Second, 0.0R, 0.0R, 0.0R, 0.0R)
                MyCols.Add(ST3Return.PartG.G6_First, ST3Return.PartG.G6_Second, 0.0R, 0.0R, 0.0R, 0.0R)
            End If

            ' The whole total is replaced by the new rows, not merged with the old ones. If Part
            ' F, G or I31 is Nothing, the exception is caught below and shown, and the total is
            ' left unchanged.
            ST3Return.PartI31.PaidSectionCenvatCreditSHECessTotal = MyCols
        Catch ex As Exception
            ' With a debugger attached, the message box shows the method name, the message and the
            ' stack trace; otherwise it shows only the name and the message. The exception is
            ' swallowed in both cases.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "SYNC_SHECessCENVATwithPartI31 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("SYNC_SHECessCENVATwithPartI31 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub m_PartABindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_PartABindSrc.ListChanged
        Try
            ' Nothing happens when no return or no Part A is loaded.
            If ST3Return IsNot Nothing AndAlso ST3Return.PartA IsNot Nothing Then
                ' Only edits to a single property are handled. Additions, deletions and resets of
                ' items, and changes that carry no property descriptor, are ignored.
                If e.ListChangedType = ListChangedType.ItemChanged Then
                    If e.PropertyDescriptor IsNot Nothing Then
                        Select Case e.PropertyDescriptor.Name
                            ' NameOf keeps this match tied to the real property name, so a rename
                            ' stays in step.
                            Case NameOf(clsPartA.FinancialYear)
                                With ST3Return
                                    ' The return's year reads and writes Part A's, whose setter raises
                                    ' this event again on every assignment; assigning an equal year
                                    ' would recurse without end.
                                    If .FinancialYear <> ST3Return.PartA.FinancialYear Then .FinancialYear = ST3Return.PartA.FinancialYear
                                    Dim anItem As clsServicePart
                                    ' Every service part and both of its calculators get the new
                                    ' year, so all of them work from the same year as Part A. If
                                    ' one assignment throws, the items after it keep their old
                                    ' year.
                                    For Each anItem In .ServicePart
                                        anItem.FinancialYear = ST3Return.PartA.FinancialYear
                                        anItem.ProviderCalculator.FinancialYear = ST3Return.PartA.FinancialYear
                                        anItem.ReceiverCalculator.FinancialYear = ST3Return.PartA.FinancialYear
                                    Next
                                    ' Part K is updated last, after the service parts.
                                    .PartK.FinancialYear = ST3Return.PartA.FinancialYear
                                End With
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "m_PartABindSrc_ListChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("FinancialYear State " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub m_ReturnBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_ReturnBindSrc.ListChanged
        Try
            If ST3Return IsNot Nothing Then
                If e.ListChangedType = ListChangedType.ItemChanged Then
                    If e.PropertyDescriptor IsNot Nothing Then
                        ' Only a change to ReturnPeriod is propagated; other properties of the
                        ' return are ignored here.
                        Select Case e.PropertyDescriptor.Name
                            Case NameOf(clsReturn.ReturnPeriod)
                                With ST3Return
                                    .FinancialYear = ST3Return.FinancialYear
                                    Dim anItem As clsServicePart
                                    ' Every service part and both of its calculators are given the
                                    ' return's period. Part K then gets the same period.
                                    For Each anItem In .ServicePart
                                        anItem.ReturnPeriod = ST3Return.ReturnPeriod
                                        anItem.ProviderCalculator.ReturnPeriod = ST3Return.ReturnPeriod
                                        anItem.ReceiverCalculator.ReturnPeriod = ST3Return.ReturnPeriod
                                    Next
                                    .PartK.ReturnPeriod = ST3Return.ReturnPeriod
                                End With
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "m_ReturnBindSrc_ListChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("ReturnPeriod State " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Confirmed is ByRef, so the value set here is passed back to the return that raised the
    ''' event. That value decides whether the change goes ahead.
    ''' </summary>
    Private Sub _ST3Return_ConfirmChange_I3_1_Yes(sender As Object, ByRef Confirmed As Boolean) Handles _ST3Return.ConfirmChange_I3_1_Yes
        Try

            If (ST3Return IsNot Nothing) AndAlso (TabControl1.SelectedTab.Name = TabPageI.Name) Then
                ' Only a Yes answer confirms. Both No and Cancel set Confirmed to False.
                If MessageBox.Show("Setting I 1.3.1 to Yes" & Environment.NewLine & Environment.NewLine & " All the values from I 1.4 to I1.12 will be cleared" & Environment.NewLine & " Are you sure tio continue?", _
                                   "Part I", MessageBoxButtons.YesNoCancel) = System.Windows.Forms.DialogResult.Yes Then
                    Confirmed = True
                Else
                    Confirmed = False
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "_ST3Return_ConfirmChange_I3_1_Yes ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("_ST3Return_ConfirmChange_I3_1_Yes " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Handler signatures that take, in turn, a list of clsChallanGAR7, an AcesLogEventArgs, or an
    ''' STC number string, along with the sender.
    ''' </summary>
    Public Delegate Sub ShowGARFormEventHandler(ByVal sender As Object, ByVal GARObject As List(Of clsChallanGAR7))
    Friend Delegate Sub ShowACESFormEventHandler(ByVal sender As Object, ByVal e As AcesLogEventArgs)
    Public Delegate Sub ShowEChallanFormEventHandler(ByVal sender As Object, ByVal STCNO As String)

    ''' <summary>
    ''' The members take the default values 0 to 11, so TaxRate is 0, first is 5 and total is 11.
    ''' </summary>
    Private Enum AdvGridColNames
        TaxRate
        KKCRate
        sbharatRate '3.7.21
        EduRate
        ShcRate
        first
        second
        third
        fourth
        fifth
        sixth
        total
    End Enum
    ''' <summary>
    ''' The members are in the same order as in AdvGridColNames, so a member of the same name has
    ''' the same value in both enums.
    ''' </summary>
    Private Enum SpcGridColNames
        TaxRate
        KKCRate
        sbharatRate '3.7.21
        EduRate
        ShcRate
        first
        second
        third
        fourth
        fifth
        sixth
        total
    End Enum

End Class

'3.9.1
Friend Class AcesLogEventArgs
    Inherits System.EventArgs
    ''' <summary>
    ''' The backing fields have no checks, so any value, Nothing included, is stored as given.
    ''' </summary>
    Private _AssesseeID As String
    Friend Property AssesseeID() As String
        Get
            Return _AssesseeID
        End Get
        Set(ByVal value As String)
            _AssesseeID = value
        End Set
    End Property
    Private _AssesseeNAme As String
    Friend Property AssesseeName() As String
        Get
            Return _AssesseeNAme
        End Get
        Set(ByVal value As String)
            _AssesseeNAme = value
        End Set
    End Property

    Private _UName As String
    Friend Property UName() As String
        Get
            Return _UName
        End Get
        Set(ByVal value As String)
            _UName = value
        End Set
    End Property

    Private _PWD As String
    Friend Property PWD() As String
        Get
            Return _PWD
        End Get
        Set(ByVal value As String)
            _PWD = value
        End Set
    End Property

    '3.9.1
    Private _STC As String
    Friend Property STC() As String
        Get
            Return _STC
        End Get
        Set(ByVal value As String)
            _STC = value
        End Set
    End Property
    ''' <summary>
    ''' The assessee ID, name and STC are written straight to the fields. UName and PWD are not
    ''' parameters: they start as empty strings through their setters and stay that way until a
    ''' caller assigns them.
    ''' </summary>
    Public Sub New(ByVal AssesID As String, ByVal Assessee As String, ByVal STCNo As String) '3.9.1 STC
        _AssesseeID = AssesID
        _AssesseeNAme = Assessee
        _STC = STCNo
        Me.UName = ""
        Me.PWD = ""
    End Sub
End Class
