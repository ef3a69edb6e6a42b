Imports System.ComponentModel

''' <summary>
''' One G.A.R.-7 challan: the assessee, the account heads with their amounts, the total and the
''' total in words, bank, order number and date. Filled by clsReturn.PrepareGARChallan (one per
''' service) and shown, bound, by frmGAR7Challan. The total follows the amounts; the words follow
''' the total unless EditAmountWords lets the user write them.
''' </summary>
<Serializable()> _
Public Class clsChallanGAR7
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Every setter raises this unconditionally, even when the new value equals the old one, so a
    ''' bound form repaints on each assignment.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' With no handler attached, RaiseEvent does nothing, so the object can be filled before any
    ''' form is bound to it. The name passed must match the property name exactly, or binding will
    ''' not pick up the change.
    ''' </summary>
    Private Sub OnPropertyChanged(ByVal PropertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(PropertyName))
    End Sub

#Region " Assessee "
    ''' <summary>
    ''' The assessee fields start as empty strings, not Nothing, so a challan that was never filled
    ''' shows blanks and can be concatenated without null checks.
    ''' </summary>
    Private m_FinancialYear As String = ""
    Private m_ReturnFileName As String = ""
    Private m_Name As String = ""
    Private m_AssesseeCode As String = ""
    Private m_Address As String = ""
    Private m_Phone As String = ""
    Private m_PinCode As String = ""
    Private m_CommisName As String = ""
    Private m_CommisCode As String = ""
    Private m_DivisionCode As String = ""
    Private m_RangeCode As String = ""
    Private m_ServiceName As String = ""

    ''' <summary>
    ''' Every property in this class follows the same pattern: store the value, then announce it
    ''' under its own name. Renaming a property therefore means changing the string literal in its
    ''' setter too.
    ''' </summary>
    Public Property FinancialYear() As String
        Get
            Return m_FinancialYear
        End Get
        Set(ByVal value As String)
            m_FinancialYear = value
            OnPropertyChanged("FinancialYear")
        End Set
    End Property

    Public Property ReturnFileName() As String
        Get
            Return m_ReturnFileName
        End Get
        Set(ByVal value As String)
            m_ReturnFileName = value
            OnPropertyChanged("ReturnFileName")
        End Set
    End Property

    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
            OnPropertyChanged("Name")
        End Set
    End Property

    Public Property AssesseeCode() As String
        Get
            Return m_AssesseeCode
        End Get
        Set(ByVal value As String)
            m_AssesseeCode = value
            OnPropertyChanged("AssesseeCode")
        End Set
    End Property

    Public Property Address() As String
        Get
            Return m_Address
        End Get
        Set(ByVal value As String)
            m_Address = value
            OnPropertyChanged("Address")
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal value As String)
            m_Phone = value
            OnPropertyChanged("Phone")
        End Set
    End Property

    Public Property PinCode() As String
        Get
            Return m_PinCode
        End Get
        Set(ByVal value As String)
            m_PinCode = value
            OnPropertyChanged("PinCode")
        End Set
    End Property

    Public Property CommisName() As String
        Get
            Return m_CommisName
        End Get
        Set(ByVal value As String)
            m_CommisName = value
            OnPropertyChanged("CommisName")
        End Set
    End Property

    Public Property CommisCode() As String
        Get
            Return m_CommisCode
        End Get
        Set(ByVal value As String)
            m_CommisCode = value
            OnPropertyChanged("CommisCode")
        End Set
    End Property

    Public Property DivisionCode() As String
        Get
            Return m_DivisionCode
        End Get
        Set(ByVal value As String)
            m_DivisionCode = value
            OnPropertyChanged("DivisionCode")
        End Set
    End Property

    Public Property RangeCode() As String
        Get
            Return m_RangeCode
        End Get
        Set(ByVal value As String)
            m_RangeCode = value
            OnPropertyChanged("RangeCode")
        End Set
    End Property

    Public Property ServiceName() As String
        Get
            Return m_ServiceName
        End Get
        Set(ByVal value As String)
            m_ServiceName = value
            OnPropertyChanged("ServiceName")
        End Set
    End Property
#End Region

#Region " Account codes "
    ''' <summary>
    ''' The account heads are free text with no checking here; they are held only to be printed
    ''' beside the matching amounts below.
    ''' </summary>
    Private m_AccCodeSTPayable As String = ""
    Private m_AccCodeEduCess As String = ""
    Private m_AccCodeSHEC As String = ""
    Private m_AccCodeInterest As String = ""
    Private m_AccCodePenalty As String = ""
    Private m_AccCodeLateFee As String = ""
    Private m_AccCodeSWACHHBHARAT As String = ""
    Private m_AccCodeKRISHIKALYAN As String = ""

    Public Property AccCodeSTPayable() As String
        Get
            Return m_AccCodeSTPayable
        End Get
        Set(ByVal value As String)
            m_AccCodeSTPayable = value
            OnPropertyChanged("AccCodeSTPayable")
        End Set
    End Property

    Public Property AccCodeEduCess() As String
        Get
            Return m_AccCodeEduCess
        End Get
        Set(ByVal value As String)
            m_AccCodeEduCess = value
            OnPropertyChanged("AccCodeEduCess")
        End Set
    End Property

    Public Property AccCodeSHEC() As String
        Get
            Return m_AccCodeSHEC
        End Get
        Set(ByVal value As String)
            m_AccCodeSHEC = value
            OnPropertyChanged("AccCodeSHEC")
        End Set
    End Property

    Public Property AccCodeInterest() As String
        Get
            Return m_AccCodeInterest
        End Get
        Set(ByVal value As String)
            m_AccCodeInterest = value
            OnPropertyChanged("AccCodeInterest")
        End Set
    End Property

    Public Property AccCodePenalty() As String
        Get
            Return m_AccCodePenalty
        End Get
        Set(ByVal value As String)
            m_AccCodePenalty = value
            OnPropertyChanged("AccCodePenalty")
        End Set
    End Property

    Public Property AccCodeLateFee() As String
        Get
            Return m_AccCodeLateFee
        End Get
        Set(ByVal value As String)
            m_AccCodeLateFee = value
            OnPropertyChanged("AccCodeLateFee")
        End Set
    End Property

    Public Property AccCodeSWACHHBHARAT() As String
        Get
            Return m_AccCodeSWACHHBHARAT
        End Get
        Set(ByVal value As String)
            m_AccCodeSWACHHBHARAT = value
            OnPropertyChanged("AccCodeSWACHHBHARAT")
        End Set
    End Property

    Public Property AccCodeKRISHIKALYAN() As String
        Get
            Return m_AccCodeKRISHIKALYAN
        End Get
        Set(ByVal value As String)
            m_AccCodeKRISHIKALYAN = value
            OnPropertyChanged("AccCodeKRISHIKALYAN")
        End Set
    End Property
#End Region

#Region " Amounts "
    ''' <summary>
    ''' The amounts default to 0 and the words to "". No words are produced until the first amount
    ''' or total is assigned, so a new challan shows a total of 0 with empty words.
    ''' </summary>
    Private m_AmountSTPayable As Double
    Private m_AmountEduCess As Double
    Private m_AmountSHEC As Double
    Private m_AmountInterest As Double
    Private m_AmountPenalty As Double
    Private m_AmountLateFee As Double
    Private m_AmountSWACHHBHARAT As Double
    Private m_AmountKRISHIKALYAN As Double
    Private m_AmountTotal As Double
    Private m_AmountWords As String = ""
    Private m_EditAmountWords As Boolean

    Public Property AmountSTPayable() As Double
        Get
            Return m_AmountSTPayable
        End Get
        Set(ByVal value As Double)
            ' The new value is stored before ReCalculate runs, so the sum includes it. Example:
            ' with EduCess at 20, setting STPayable to 1000 gives a total of 1020. It raises
            ' AmountSTPayable, then AmountTotal, then AmountWords.
            m_AmountSTPayable = value
            OnPropertyChanged("AmountSTPayable")
            ReCalculate()
        End Set
    End Property

    Public Property AmountEduCess() As Double
        Get
            Return m_AmountEduCess
        End Get
        Set(ByVal value As Double)
            m_AmountEduCess = value
            OnPropertyChanged("AmountEduCess")
            ReCalculate()
        End Set
    End Property

    Public Property AmountSHEC() As Double
        Get
            Return m_AmountSHEC
        End Get
        Set(ByVal value As Double)
            m_AmountSHEC = value
            OnPropertyChanged("AmountSHEC")
            ReCalculate()
        End Set
    End Property

    Public Property AmountInterest() As Double
        Get
            Return m_AmountInterest
        End Get
        Set(ByVal value As Double)
            m_AmountInterest = value
            OnPropertyChanged("AmountInterest")
            ReCalculate()
        End Set
    End Property

    Public Property AmountPenalty() As Double
        Get
            Return m_AmountPenalty
        End Get
        Set(ByVal value As Double)
            m_AmountPenalty = value
            OnPropertyChanged("AmountPenalty")
            ReCalculate()
        End Set
    End Property

    Public Property AmountLateFee() As Double
        Get
            Return m_AmountLateFee
        End Get
        Set(ByVal value As Double)
            m_AmountLateFee = value
            OnPropertyChanged("AmountLateFee")
            ReCalculate()
        End Set
    End Property

    Public Property AmountSWACHHBHARAT() As Double
        Get
            Return m_AmountSWACHHBHARAT
        End Get
        Set(ByVal value As Double)
            m_AmountSWACHHBHARAT = value
            OnPropertyChanged("AmountSWACHHBHARAT")
            ReCalculate()
        End Set
    End Property

    Public Property AmountKRISHIKALYAN() As Double
        Get
            Return m_AmountKRISHIKALYAN
        End Get
        Set(ByVal value As Double)
            m_AmountKRISHIKALYAN = value
            OnPropertyChanged("AmountKRISHIKALYAN")
            ReCalculate()
        End Set
    End Property

    ''' <summary>The sum of the eight amounts; the words follow it unless they are being edited.</summary>
    Public Property AmountTotal() As Double
        Get
            Return m_AmountTotal
        End Get
        Set(ByVal value As Double)
            ' The value is taken as given and not compared with the amounts. A total set directly
            ' can differ from their sum until the next amount is assigned and ReCalculate
            ' overwrites it.
            m_AmountTotal = value
            OnPropertyChanged("AmountTotal")
            If Not m_EditAmountWords Then
                ' Math.Round on a Double rounds to the nearest whole number and sends midpoints to
                ' the even neighbour. So 1020.4 and 1020.5 both give 1020, while 1021.5 gives
                ' 1022. Only the words are rounded; AmountTotal keeps its fraction.
                m_AmountWords = clsAmountToWords.GetNumberWords(CDec(Math.Round(value)))
                OnPropertyChanged("AmountWords")
            End If
        End Set
    End Property

    Public Property AmountWords() As String
        Get
            Return m_AmountWords
        End Get
        Set(ByVal value As String)
            ' Writing the words does not turn on EditAmountWords. Text typed while it is False is
            ' replaced the next time the total changes.
            m_AmountWords = value
            OnPropertyChanged("AmountWords")
        End Set
    End Property

    ''' <summary>True while the user writes the amount in words himself.</summary>
    Public Property EditAmountWords() As Boolean
        Get
            Return m_EditAmountWords
        End Get
        Set(ByVal value As Boolean)
            ' Switching this back to False does not regenerate the words at once. They catch up
            ' only at the next assignment to AmountTotal, through an amount or directly.
            m_EditAmountWords = value
            OnPropertyChanged("EditAmountWords")
        End Set
    End Property

    Private Sub ReCalculate()
        ' The sum is assigned through the property rather than the field, so AmountTotal and
        ' AmountWords raise their events and the words follow. Double addition can leave tiny
        ' binary remainders, such as 0.1 + 0.2; the rounding in the words hides them.
        AmountTotal = m_AmountSTPayable + m_AmountEduCess + m_AmountSHEC + m_AmountInterest + m_AmountPenalty + m_AmountLateFee + m_AmountSWACHHBHARAT + m_AmountKRISHIKALYAN
    End Sub
#End Region

#Region " Bank and order "
    Private m_BankName As String = ""
    Private m_OrderNo As String = ""
    ''' <summary>
    ''' Now takes the moment the object is constructed, including the time of day. That time part
    ''' stays unless a date is assigned.
    ''' </summary>
    Private m_DrawDateDTP As Date = Now

    Public Property BankName() As String
        Get
            Return m_BankName
        End Get
        Set(ByVal value As String)
            m_BankName = value
            OnPropertyChanged("BankName")
        End Set
    End Property

    Public Property OrderNo() As String
        Get
            Return m_OrderNo
        End Get
        Set(ByVal value As String)
            m_OrderNo = value
            OnPropertyChanged("OrderNo")
        End Set
    End Property

    Public Property DrawDateDTP() As Date
        Get
            Return m_DrawDateDTP
        End Get
        Set(ByVal value As Date)
            m_DrawDateDTP = value
            OnPropertyChanged("DrawDateDTP")
        End Set
    End Property
#End Region

    ''' <summary>Takes every value of another challan; Nothing leaves this one as it is.</summary>
    Public Function AcceptValues(ByVal Other As clsChallanGAR7) As Boolean
        ' Returns False for Nothing and True otherwise. Every value is copied through its property
        ' setter, so each one raises its change event on this object.
        If Other Is Nothing Then Return False
        FinancialYear = Other.FinancialYear
        ReturnFileName = Other.ReturnFileName
        Name = Other.Name
        AssesseeCode = Other.AssesseeCode
        Address = Other.Address
        Phone = Other.Phone
        PinCode = Other.PinCode
        CommisName = Other.CommisName
        CommisCode = Other.CommisCode
        DivisionCode = Other.DivisionCode
        RangeCode = Other.RangeCode
        ServiceName = Other.ServiceName

        AccCodeSTPayable = Other.AccCodeSTPayable
        AccCodeEduCess = Other.AccCodeEduCess
        AccCodeSHEC = Other.AccCodeSHEC
        AccCodeInterest = Other.AccCodeInterest
        AccCodePenalty = Other.AccCodePenalty
        AccCodeLateFee = Other.AccCodeLateFee
        AccCodeSWACHHBHARAT = Other.AccCodeSWACHHBHARAT
        AccCodeKRISHIKALYAN = Other.AccCodeKRISHIKALYAN

        ' This is copied before the amounts so that each amount setter makes or skips words
        ' according to the other challan's mode.
        EditAmountWords = Other.EditAmountWords
        AmountSTPayable = Other.AmountSTPayable
        AmountEduCess = Other.AmountEduCess
        AmountSHEC = Other.AmountSHEC
        AmountInterest = Other.AmountInterest
        AmountPenalty = Other.AmountPenalty
        AmountLateFee = Other.AmountLateFee
        AmountSWACHHBHARAT = Other.AmountSWACHHBHARAT
        AmountKRISHIKALYAN = Other.AmountKRISHIKALYAN
        ' The other total is copied after the amounts. It replaces the sum ReCalculate has just
        ' produced, so the two challans agree even if the other's total was set directly.
        AmountTotal = Other.AmountTotal
        ' The words are copied last, so the other challan's text wins over any words generated
        ' just above, whether it was typed or generated.
        AmountWords = Other.AmountWords

        BankName = Other.BankName
        OrderNo = Other.OrderNo
        DrawDateDTP = Other.DrawDateDTP
        Return True
    End Function
End Class
