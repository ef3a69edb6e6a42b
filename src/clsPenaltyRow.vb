Imports System.ComponentModel

''' <summary>
''' One period (month or quarter) of the penalty calculator: the tax of the period, its due date,
''' the date it was paid and the penalty worked out by clsPenaltyFinder.
''' </summary>
<Serializable()> _
Public Class clsPenaltyRow
    Implements INotifyPropertyChanged

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

    Private Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    Private m_PeriodName As String = ""
    ''' <summary>
    ''' "April" ... "March" for monthly returns, "Apr-Jun" ... "Jan-Mar" for quarterly ones.
    ''' </summary>
    Public Property PeriodName As String
        Get
            Return m_PeriodName
        End Get
        Set(ByVal value As String)
            m_PeriodName = value
            RaisePropertyChanged("PeriodName")
        End Set
    End Property

    Private m_TaxPayable As Double
    Public Property TaxPayable As Double
        Get
            Return m_TaxPayable
        End Get
        Set(ByVal value As Double)
            If m_TaxPayable <> value Then
                m_TaxPayable = value
                RaisePropertyChanged("TaxPayable")
            End If
        End Set
    End Property

    Private m_DueDate As Date
    Public Property DueDate As Date
        Get
            Return m_DueDate
        End Get
        Set(ByVal value As Date)
            If m_DueDate <> value Then
                m_DueDate = value
                RaisePropertyChanged("DueDate")
            End If
        End Set
    End Property

    Private m_PaidDate As Date
    Public Property PaidDate As Date
        Get
            Return m_PaidDate
        End Get
        Set(ByVal value As Date)
            If m_PaidDate <> value Then
                m_PaidDate = value
                RaisePropertyChanged("PaidDate")
            End If
        End Set
    End Property

    Private m_Penalty As Double
    Public ReadOnly Property Penalty As Double
        Get
            Return m_Penalty
        End Get
    End Property

    Private m_PenaltyLimitExceedMessage As String = ""
    ''' <summary>
    ''' Why the penalty was cut to its limit at the last calculation; empty when it was not.
    ''' </summary>
    Public ReadOnly Property PenaltyLimitExceedMessage As String
        Get
            Return m_PenaltyLimitExceedMessage
        End Get
    End Property

    ''' <summary>
    ''' Days between the due date and the payment date; 0 when paid on or before the due date.
    ''' </summary>
    Friend ReadOnly Property LateDays As Integer
        Get
            Dim d As Integer = (m_PaidDate.Date - m_DueDate.Date).Days
            Return If(d > 0, d, 0)
        End Get
    End Property

    Friend Sub SetPenalty(ByVal value As Double, ByVal limitMessage As String)
        m_Penalty = value
        m_PenaltyLimitExceedMessage = limitMessage
        RaisePropertyChanged("Penalty")
    End Sub

    Public Sub New()
    End Sub

    Public Sub New(ByVal pPeriodName As String, ByVal pDueDate As Date)
        m_PeriodName = pPeriodName
        m_DueDate = pDueDate
        m_PaidDate = pDueDate
    End Sub
End Class
