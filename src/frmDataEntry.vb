Option Strict Off

Imports System.ComponentModel

Partial Public Class frmDataEntry



#Region " Constants "

    ''' <summary>
    ''' Field initialisers run on every construction of the form, before InitializeComponent, so
    ''' this call happens then.
    ''' </summary>
    Dim EXCEMPTION_CONNECTION_STRING As String = clsST3Data._createConnectionString("{0}")


    Dim ABATEMENT_CONNECTION_STRING As String = clsST3Data._createConnectionString("{0}")
#End Region

#Region " Variables "

    Dim ExemtionDatabase As DortazaConnection
    Dim ExemtionDataset As System.Data.DataSet
    Dim ExcemptionBindSrc As New BindingSource

    Dim NotifyBindingSource As New BindingSource
    Dim SerialBindingSource As New BindingSource

    Dim AbatementDatabase As DortazaConnection
    Dim AbatementDataset As System.Data.DataSet
    Dim AbatementBindSrc As New BindingSource

    Dim AbtNotifyBindingSource As New BindingSource
    Dim AbtSerialBindingSource As New BindingSource

    Private ExcemptionXmlDatabase As DortazaConnection = Nothing
    Private DiffTbl As System.Data.DataTable

#End Region
    Private bw As BackgroundWorker
    Private __tbProgress As String
    Dim ExemtioNotificationnDatabase As DortazaConnection
    Dim BgWComparer As BackgroundWorker
    Private _BgWComparerProgress As String
    Private _BgWComparerResult As Object
    Private ExcBgw As BackgroundWorker = Nothing
    Private _ExcBgwProgress As String
    Private _ExcBgwResult As Object

    Private frmAbtComparer As New frmNewRows
    Private BgWSaveExc As BackgroundWorker
    ''' <summary>
    ''' The exemption save runs clsDataUpdator's worker code (its BgWSaveExc_DoWork).
    ''' </summary>
    Private ExcDataUpdator As New clsDataUpdator
    Private _BgWSaveExcProgressInfo As String
    Private BgWSaveExcProgressBarCtrl As ProgressBar
    Private BgWSaveExcProgressControl As Control
    Private _BgWSaveExcProgreePercent As Integer
    Private _BgWSaveExcResult As Object

    Private BgWSaveAbt As BackgroundWorker
    Private _BgWSaveAbtProgressInfo As String
    Private BgWSaveAbtProgressBarCtrl As ProgressBar
    Private BgWSaveAbtProgressControl As Control
    Private _BgWSaveAbtProgreePercent As Integer
    Private _BgWSaveAbtResult As Object

    ''' <summary>
    ''' Created with the form even if never shown; owned by this form, it is minimised and closed
    ''' with it and stays in front of it.
    ''' </summary>
    Dim KeyGEn As New KeyMaket With {.Owner = Me, .TopMost = False}

    ''' <summary>
    ''' The field initialisers above have already run here, so none of them can use designer
    ''' controls, which stay Nothing until InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnShowKeyGenerator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowKeyGenerator.Click
        KeyGEn.Show()
    End Sub

End Class
