' Declares two delegate types for clsPartB2 events, each taking a sender and plain EventArgs.
Imports System.ComponentModel
Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    Public Delegate Sub NotSelectedAsProvideOrReceiverEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub RecalculatedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

End Class
