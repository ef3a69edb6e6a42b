Imports System.ComponentModel

''' <summary>
''' One row of the specific rate grid (B1.16/B2.16): units of each period taxed at a specific rate.
''' </summary>
<Serializable()> Public Class clsSpecific
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Rates are Decimal while the column amounts are Double. In each payable property below, the
    ''' Decimal rate is widened to Double for the multiplication, so every payable result is a
    ''' Double.
    ''' </summary>
    Private m_SpcTaxRate As Decimal
    Public Property SpcTaxRate() As Decimal
        Get
            Return m_SpcTaxRate
        End Get
        Set(ByVal value As Decimal)
            ' PropertyChanged is raised only when the value really differs, so assigning the same
            ' rate again notifies no bound control. No setter here calls Validate, so
            ' ErrorMessages keeps its old content until Validate runs again.
            If m_SpcTaxRate <> value Then
                m_SpcTaxRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpcTaxRate"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' The invariant culture always gives a point as the decimal separator, whatever the user's
    ''' locale. For example, 12.5 gives "12.5" even where a comma is usual. Decimal also keeps its
    ''' stored scale, so 12.50 stays "12.50".
    ''' </summary>
    Public ReadOnly Property SpcTaxRateString() As String
        Get
            Return m_SpcTaxRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' This rate is a percent applied to the period's tax, not to its units (see the EduCessPayable
    ''' properties).
    ''' </summary>
    Private m_SpcEduCessRate As Decimal
    Public Property SpcEduCessRate() As Decimal
        Get
            Return m_SpcEduCessRate
        End Get
        Set(ByVal value As Decimal)
            If m_SpcEduCessRate <> value Then
                m_SpcEduCessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpcEduCessRate"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same invariant-culture formatting as SpcTaxRateString.
    ''' </summary>
    Public ReadOnly Property SpcEduCessRateString() As String
        Get
            Return m_SpcEduCessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' This rate feeds the SHECessPayable properties and is reported in validation as "SHE Cess
    ''' Rate". Like the education cess rate, it is a percent of the period's tax.
    ''' </summary>
    Private m_SpcCHECessRate As Decimal
    Public Property SpcCHECessRate() As Decimal
        Get
            Return m_SpcCHECessRate
        End Get
        Set(ByVal value As Decimal)
            If m_SpcCHECessRate <> value Then
                m_SpcCHECessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpcCHECessRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property SpcCHECessRateString() As String
        Get
            Return m_SpcCHECessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' Unlike the two cess rates above, this rate is multiplied by the units directly, in the same
    ''' way as the tax rate.
    ''' </summary>
    Private m_SpcSBCessRate As Decimal
    Public Property SpcSBCessRate() As Decimal
        Get
            Return m_SpcSBCessRate
        End Get
        Set(ByVal value As Decimal)
            If m_SpcSBCessRate <> value Then
                m_SpcSBCessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpcSBCessRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property SpcSBCessRateString() As String
        Get
            Return m_SpcSBCessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' Also multiplied by the units directly, not taken as a percent of the tax.
    ''' </summary>
    Private m_SpcKrishiKalyanCessRate As Decimal
    Public Property SpcKrishiKalyanCessRate() As Decimal
        Get
            Return m_SpcKrishiKalyanCessRate
        End Get
        Set(ByVal value As Decimal)
            If m_SpcKrishiKalyanCessRate <> value Then
                m_SpcKrishiKalyanCessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpcKrishiKalyanCessRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property SpcKrishiKalyanCessRateString() As String
        Get
            Return m_SpcKrishiKalyanCessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' Units of the first of the six periods. The setters of all six columns keep ColumnTotal equal
    ''' to their sum.
    ''' </summary>
    Private m_ColumnFirst As Double
    Public Property ColumnFirst() As Double
        Get
            Return m_ColumnFirst
        End Get
        Set(ByVal value As Double)
            ' Doubles are compared exactly, so any difference at all counts as a change.
            If m_ColumnFirst <> value Then
                m_ColumnFirst = value
                ' The column's own event is raised before the total is recomputed, so a handler of
                ' this event still reads the old ColumnTotal.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnFirst"))
                ' Assigning through the ColumnTotal property raises its event only when the sum
                ' moves. For example, with the columns at 10,0,0,0,0,0 the total is 10; setting
                ' ColumnSecond to 5 makes it 15 and raises both events.
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnSecond As Double
    Public Property ColumnSecond() As Double
        Get
            Return m_ColumnSecond
        End Get
        Set(ByVal value As Double)
            If m_ColumnSecond <> value Then
                m_ColumnSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnSecond"))
                ' Same recomputation of the total as in ColumnFirst.
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnThird As Double
    Public Property ColumnThird() As Double
        Get
            Return m_ColumnThird
        End Get
        Set(ByVal value As Double)
            If m_ColumnThird <> value Then
                m_ColumnThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnThird"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnFourth As Double
    Public Property ColumnFourth() As Double
        Get
            Return m_ColumnFourth
        End Get
        Set(ByVal value As Double)
            If m_ColumnFourth <> value Then
                m_ColumnFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnFourth"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnFifth As Double
    Public Property ColumnFifth() As Double
        Get
            Return m_ColumnFifth
        End Get
        Set(ByVal value As Double)
            If m_ColumnFifth <> value Then
                m_ColumnFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnFifth"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnSixth As Double
    Public Property ColumnSixth() As Double
        Get
            Return m_ColumnSixth
        End Get
        Set(ByVal value As Double)
            If m_ColumnSixth <> value Then
                m_ColumnSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnSixth"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' The setter is public, so a direct assignment can make ColumnTotal differ from the column sum
    ''' until the next column change recomputes it.
    ''' </summary>
    Private m_ColumnTotal As Double
    Public Property ColumnTotal() As Double
        Get
            Return m_ColumnTotal
        End Get
        Set(ByVal value As Double)
            If m_ColumnTotal <> value Then
                m_ColumnTotal = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnTotal"))
            End If
        End Set
    End Property
    ''' <summary>Tax of one period: units&times;rate; education and SHE cess are percents of that tax, the other cesses units&times;rate.</summary>
    Public ReadOnly Property TaxPayableFirst() As Double
        Get
            ' Tax of the period is units times rate. Worked example: 200 units at rate 5 give
            ' 1000. These derived values raise no PropertyChanged of their own; a binding sees
            ' them change only when it rereads after a column or rate event.
            Return ColumnFirst * SpcTaxRate
        End Get
    End Property
    Public ReadOnly Property EduCessPayableFirst() As Double
        Get
            ' The product is divided by 100 because the rate is a percent. With the example above,
            ' 1000 × 2 / 100 = 20.
            Return TaxPayableFirst * SpcEduCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableFirst() As Double
        Get
            ' With a rate of 1, the same example gives 1000 × 1 / 100 = 10.
            Return TaxPayableFirst * SpcCHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableFirst() As Double
        Get
            ' Based on the units, not the tax: 200 units at 0.5 give 100.
            Return ColumnFirst * SpcSBCessRate
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableFirst() As Double
        Get
            ' Also based on the units: 200 × 0.5 = 100.
            Return ColumnFirst * SpcKrishiKalyanCessRate
        End Get
    End Property

    ''' <summary>Tax of one period: units&times;rate; education and SHE cess are percents of that tax, the other cesses units&times;rate.</summary>
    Public ReadOnly Property TaxPayableSecond() As Double
        Get
            ' The second to sixth periods repeat the first period's formulas, each on its own
            ' column.
            Return ColumnSecond * SpcTaxRate
        End Get
    End Property
    Public ReadOnly Property EduCessPayableSecond() As Double
        Get
            ' Percent of this period's tax, as in the first period.
            Return TaxPayableSecond * SpcEduCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableSecond() As Double
        Get
            Return TaxPayableSecond * SpcCHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableSecond() As Double
        Get
            ' Units times rate, as in the first period.
            Return ColumnSecond * SpcSBCessRate
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableSecond() As Double
        Get
            Return ColumnSecond * SpcKrishiKalyanCessRate
        End Get
    End Property

    ''' <summary>Tax of one period: units&times;rate; education and SHE cess are percents of that tax, the other cesses units&times;rate.</summary>
    Public ReadOnly Property TaxPayableThird() As Double
        Get
            Return ColumnThird * SpcTaxRate
        End Get
    End Property
    Public ReadOnly Property EduCessPayableThird() As Double
        Get
            Return TaxPayableThird * SpcEduCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableThird() As Double
        Get
            Return TaxPayableThird * SpcCHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableThird() As Double
        Get
            Return ColumnThird * SpcSBCessRate
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableThird() As Double
        Get
            Return ColumnThird * SpcKrishiKalyanCessRate
        End Get
    End Property

    ''' <summary>Tax of one period: units&times;rate; education and SHE cess are percents of that tax, the other cesses units&times;rate.</summary>
    Public ReadOnly Property TaxPayableFourth() As Double
        Get
            Return ColumnFourth * SpcTaxRate
        End Get
    End Property
    Public ReadOnly Property EduCessPayableFourth() As Double
        Get
            Return TaxPayableFourth * SpcEduCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableFourth() As Double
        Get
            Return TaxPayableFourth * SpcCHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableFourth() As Double
        Get
            Return ColumnFourth * SpcSBCessRate
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableFourth() As Double
        Get
            Return ColumnFourth * SpcKrishiKalyanCessRate
        End Get
    End Property

    ''' <summary>Tax of one period: units&times;rate; education and SHE cess are percents of that tax, the other cesses units&times;rate.</summary>
    Public ReadOnly Property TaxPayableFifth() As Double
        Get
            Return ColumnFifth * SpcTaxRate
        End Get
    End Property
    Public ReadOnly Property EduCessPayableFifth() As Double
        Get
            Return TaxPayableFifth * SpcEduCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableFifth() As Double
        Get
            Return TaxPayableFifth * SpcCHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableFifth() As Double
        Get
            Return ColumnFifth * SpcSBCessRate
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableFifth() As Double
        Get
            Return ColumnFifth * SpcKrishiKalyanCessRate
        End Get
    End Property

    ''' <summary>Tax of one period: units&times;rate; education and SHE cess are percents of that tax, the other cesses units&times;rate.</summary>
    Public ReadOnly Property TaxPayableSixth() As Double
        Get
            Return ColumnSixth * SpcTaxRate
        End Get
    End Property
    Public ReadOnly Property EduCessPayableSixth() As Double
        Get
            Return TaxPayableSixth * SpcEduCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableSixth() As Double
        Get
            Return TaxPayableSixth * SpcCHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableSixth() As Double
        Get
            Return ColumnSixth * SpcSBCessRate
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableSixth() As Double
        Get
            Return ColumnSixth * SpcKrishiKalyanCessRate
        End Get
    End Property

    ''' <summary>
    ''' A BindingList, so the Clear and Add calls made by Validate reach any bound list control.
    ''' Replacing the list through the setter raises no PropertyChanged.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Validate only clears this list; no shown code adds anything to it.
    ''' </summary>
    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Rates must lie between 0 and 100 and the column amounts must not be negative. Refills ErrorMessages
    ''' and returns True when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            ' Errors are gathered in a local list first, so ErrorMessages is emptied and refilled
            ' only after every check has run.
            Dim vErrorMessages As New List(Of clsValidateInfo)
            ' Both bounds are inclusive: 0 and 100 pass, while -0.01 and 100.01 each add an error.
            If SpcTaxRate < 0 OrElse SpcTaxRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Specific Tax Rate", String.Format("Specific Tax Rate {0} is not valid. Please enter a rate from 0 to 100.", SpcTaxRate), ValidationResultType.Error))
            End If
            If SpcEduCessRate < 0 OrElse SpcEduCessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Education Cess Rate", String.Format("Education Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", SpcEduCessRate), ValidationResultType.Error))
            End If
            If SpcCHECessRate < 0 OrElse SpcCHECessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "SHE Cess Rate", String.Format("SHE Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", SpcCHECessRate), ValidationResultType.Error))
            End If
            If SpcSBCessRate < 0 OrElse SpcSBCessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Swachh Bharat Cess Rate", String.Format("Swachh Bharat Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", SpcSBCessRate), ValidationResultType.Error))
            End If
            If SpcKrishiKalyanCessRate < 0 OrElse SpcKrishiKalyanCessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Krishi Kalyan Cess Rate", String.Format("Krishi Kalyan Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", SpcKrishiKalyanCessRate), ValidationResultType.Error))
            End If
            ' One combined message covers any negative column, without naming which one. Zero is
            ' allowed.
            If ColumnFirst < 0 OrElse ColumnSecond < 0 OrElse ColumnThird < 0 OrElse ColumnFourth < 0 OrElse ColumnFifth < 0 OrElse ColumnSixth < 0 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Column", "Column values cannot be less than zero.", ValidationResultType.Error))
            End If

            ' These guards are needed because the setters accept Nothing.
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)
            ' The list is cleared before refilling, so repeated calls replace the messages rather
            ' than piling them up.
            ErrorMessages.Clear()
            For Each eItem As clsValidateInfo In vErrorMessages
                ErrorMessages.Add(eItem)
            Next
            WarningMessages.Clear()
            ' Only errors decide the result; the warning list has no effect on it.
            Return vErrorMessages.Count <= 0
        Catch ex As Exception
            ' Any exception is shown in a message box, and the function then falls through to
            ' return False, so the row counts as invalid.
            MessageBox.Show("Validate clsSpecific " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The Error entries of ErrorMessages, one a line; "" when there are none.
    ''' </summary>
    Public ReadOnly Property ErrorMessageString() As String
        Get
            ' Starts empty, so a row with no messages, or with a list of Nothing, gives "".
            Dim sErr As String = String.Empty
            If ErrorMessages Is Nothing Then Return sErr
            For Each eItem As clsValidateInfo In ErrorMessages
                ' Validate adds only Error entries, but this filter also skips any other kinds
                ' added elsewhere.
                If eItem.ResultType = ValidationResultType.Error Then
                    ' Every message, the last included, is followed by Environment.NewLine, so two
                    ' errors give "A", line break, "B", line break.
                    sErr &= String.Format("{0}{1}", eItem.Message, Environment.NewLine)
                End If
            Next
            Return sErr
        End Get
    End Property

    Public Sub New()
        ' Both lists are created before Validate runs. A new row has every rate and column at
        ' zero, which passes every check, so it starts out valid with empty lists.
        ErrorMessages = New BindingList(Of clsValidateInfo)
        WarningMessages = New BindingList(Of clsValidateInfo)
        Validate()
    End Sub

    ''' <summary>
    ''' Raising this event when no handler is attached does nothing in Visual Basic, so the setters
    ''' need no check for handlers.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
