Imports System.ComponentModel

''' <summary>
''' One period (month or quarter) of the interest calculator: the tax of the period with its due
''' and paid dates, and any other amount on which interest is due, with the interest on both worked
''' out by clsInterestFinder.
''' </summary>
<Serializable()> _
Public Class clsInterestRow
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

    Private m_OtherIntApplAmt As Double
    ''' <summary>
    ''' Other amount, paid with the same delay, on which interest is also due.
    ''' </summary>
    Public Property OtherIntApplAmt As Double
        Get
            Return m_OtherIntApplAmt
        End Get
        Set(ByVal value As Double)
            If m_OtherIntApplAmt <> value Then
                m_OtherIntApplAmt = value
                RaisePropertyChanged("OtherIntApplAmt")
            End If
        End Set
    End Property

    Private m_Interest As Double
    Public ReadOnly Property Interest As Double
        Get
            Return m_Interest
        End Get
    End Property

    Private m_OtherInterest As Double
    Public ReadOnly Property OtherInterest As Double
        Get
            Return m_OtherInterest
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

    ' Slabs of the last calculation (days and rate per slab), kept for the explanation.
    Private m_SlabDays As New List(Of Integer)
    Private m_SlabRates As New List(Of Decimal)

    ''' <summary>
    ''' Simple interest for the delay: BaseRate per annum for the whole delay, or, when Graded, the
    ''' base rate for the first six months, 6 per cent more up to one year and 12 per cent more
    ''' beyond one year (section 75 for due dates from 1 October 2014).
    ''' </summary>
    Friend Sub CalculateInterest(ByVal BaseRate As Decimal, ByVal Graded As Boolean)
        m_SlabDays.Clear()
        m_SlabRates.Clear()
        Dim fromDate As Date = m_DueDate.Date
        Dim paid As Date = m_PaidDate.Date
        If paid > fromDate Then
            If Graded Then
                Dim sixMonths As Date = fromDate.AddMonths(6)
                Dim oneYear As Date = fromDate.AddYears(1)
                AddSlab(fromDate, If(paid < sixMonths, paid, sixMonths), BaseRate)
                If paid > sixMonths Then AddSlab(sixMonths, If(paid < oneYear, paid, oneYear), BaseRate + 6D)
                If paid > oneYear Then AddSlab(oneYear, paid, BaseRate + 12D)
            Else
                AddSlab(fromDate, paid, BaseRate)
            End If
        End If
        Dim factor As Double = 0
        For i As Integer = 0 To m_SlabDays.Count - 1
            factor += CDbl(m_SlabRates(i)) / 100.0R * m_SlabDays(i) / 365.0R
        Next
        m_Interest = m_TaxPayable * factor
        m_OtherInterest = m_OtherIntApplAmt * factor
        RaisePropertyChanged("Interest")
        RaisePropertyChanged("OtherInterest")
    End Sub

    Private Sub AddSlab(ByVal fromDate As Date, ByVal toDate As Date, ByVal rate As Decimal)
        m_SlabDays.Add((toDate - fromDate).Days)
        m_SlabRates.Add(rate)
    End Sub

    ''' <summary>
    ''' One HTML table row (period, calculation) for the explanation window.
    ''' </summary>
    Public Function getExplanation() As String
        Dim text As String = String.Format("Tax {0} due {1:dd-MMM-yyyy}, paid {2:dd-MMM-yyyy}: {3} day(s) late.", m_TaxPayable.ToString("N0"), m_DueDate, m_PaidDate, LateDays)
        For i As Integer = 0 To m_SlabDays.Count - 1
            text &= String.Format("<br />{0} day(s) at {1}% p.a.", m_SlabDays(i), m_SlabRates(i))
        Next
        text &= String.Format("<br />Interest {0}", m_Interest.ToString("N0"))
        If m_OtherIntApplAmt <> 0 Then
            text &= String.Format("<br />Other amount {0}: interest {1}", m_OtherIntApplAmt.ToString("N0"), m_OtherInterest.ToString("N0"))
        End If
        Return String.Format("<tr><td>{0}</td><td>{1}</td></tr>", m_PeriodName, text)
    End Function

    Public Sub New()
    End Sub

    Public Sub New(ByVal pPeriodName As String, ByVal pDueDate As Date)
        m_PeriodName = pPeriodName
        m_DueDate = pDueDate
        m_PaidDate = pDueDate
    End Sub
End Class
