' Link label kept out of the tab order: its constructor, property setter and change handler all
' force TabStop to False.
Imports System.Windows.Forms
<Serializable()>
Public Class MyLinkLabel
    Inherits System.Windows.Forms.LinkLabel

    Public Sub New()
        TabStop = False
    End Sub

    Public Shadows Property TabStop() As Boolean
        Get
            Return DirectCast(Me, Label).TabStop
        End Get
        Set(value As Boolean)
            DirectCast(Me, Label).TabStop = False
        End Set
    End Property

    Protected Overrides Sub OnTabStopChanged(ByVal e As EventArgs)
        ' Undoes changes made through the base property, and setting an already False value raises
        ' no further change event.
        TabStop = False
        MyBase.OnTabStopChanged(e)
    End Sub
End Class
