' Provides a grid where, in EditOnEnter mode, Enter is replaced by a synthetic Tab keystroke, plus
' a combo column whose clones keep their list binding. The replacement happens in both
' ProcessDialogKey and ProcessDataGridViewKey, so Enter is caught whether or not a cell editor has
' focus. In other edit modes, Enter is handed to ProcessTabKey in the grid's own key handling, so
' it moves sideways rather than down a row.
Imports System.ComponentModel

Public Class CustomDataGridView
    Inherits DataGridView

    Private components As System.ComponentModel.Container = Nothing

    Protected Overloads Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

        If disposing Then
            If (components IsNot Nothing) Then
                components.Dispose()
            End If
        End If
    End Sub

    Public Sub New()
    End Sub

    Protected Overrides Function ProcessDataGridViewKey(ByVal keyEventArgs As KeyEventArgs) As Boolean
        'we need to avoid down enter an edit cell
        Dim key As Keys = (keyEventArgs.KeyCode And Keys.KeyCode)

        ' SendWait blocks until the Tab has been processed, and returning True marks Enter as
        ' handled so the base grid never moves down a row.
        If EditMode = DataGridViewEditMode.EditOnEnter AndAlso key = Keys.Enter Then
            System.Windows.Forms.SendKeys.SendWait("{TAB}")
            Return True
        Else
            Select Case key
                Case Keys.Enter
                    ' KeyCode carries no modifier bits, so ProcessTabKey receives plain Enter
                    ' here.
                    Return ProcessTabKey(keyEventArgs.KeyCode)
            End Select
            Return MyBase.ProcessDataGridViewKey(keyEventArgs)
        End If

    End Function

    ''' <summary>
    ''' This path sees keys while a cell's editing control has focus, which the grid-level handler
    ''' above does not.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        Dim key As Keys = (keyData And Keys.KeyCode)
        If Me.EditMode = DataGridViewEditMode.EditOnEnter AndAlso key = Keys.Enter Then
            System.Windows.Forms.SendKeys.SendWait("{TAB}")
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function


End Class

Public Class ComboColumn
    Inherits DataGridViewComboBoxColumn
    Public Overrides Function Clone() As Object
        ' The list settings are reassigned explicitly so a cloned column shows the same items and
        ' display/value mapping as its source.
        Dim result As ComboColumn = CType(MyBase.Clone(), ComboColumn)
        result.ValueMember = Me.ValueMember
        result.DisplayMember = Me.DisplayMember
        result.DataSource = Me.DataSource
        Return result
    End Function
End Class
