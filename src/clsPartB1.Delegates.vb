' Adds the INotifyPropertyChanged contract and two event delegate types to clsPartB1.
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Both delegates use the plain sender-and-EventArgs signature, so handlers receive no extra
    ''' data.
    ''' </summary>
    Public Delegate Sub NotSelectedAsProvideOrReceiverEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RecalculatedEventHandler(sender As Object, e As EventArgs)

End Class
