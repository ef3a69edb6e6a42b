Imports System.ComponentModel

''' <summary>
''' One notification serial number of a service's abatement or exemption list, with its percents and the
''' amounts it applies to in each period: provider side (B1) and receiver side (B2).
''' </summary>
<Serializable()> Public Class clsNotificationSerialNoRow
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Stays Nothing until it is assigned: the parameterless constructor leaves it so, while the
    ''' three-argument constructor sets it through the property below.
    ''' </summary>
    Private m_Notification As String
    Public Property Notification() As String
        Get
            Return m_Notification
        End Get
        Set(ByVal value As String)
            ' The value is compared before it is stored, so PropertyChanged stays silent when a
            ' binding writes back the same text and listeners see only real edits. Every setter in
            ' this class repeats the same guard.
            If m_Notification <> value Then
                m_Notification = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Notification"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Together with Notification this identifies the row. Neither value is checked here for empty
    ''' or duplicate entries, so any uniqueness within a list rests with the code that builds that
    ''' list.
    ''' </summary>
    Private m_SerialNo As String
    Public Property SerialNo() As String
        Get
            Return m_SerialNo
        End Get
        Set(ByVal value As String)
            ' The comparison is between strings, so values such as "2" and "02" count as
            ' different, and each such change raises the event.
            If m_SerialNo <> value Then
                m_SerialNo = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SerialNo"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Provider-side percent. It is held as Decimal, so values such as 12.5 compare exactly in the
    ''' setter. ChangePercents treats zero here as not yet set when its OnlyIfZero flag is used.
    ''' </summary>
    Private m_Percent As Decimal
    Public Property Percent() As Decimal
        Get
            Return m_Percent
        End Get
        Set(ByVal value As Decimal)
            If m_Percent <> value Then
                m_Percent = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Percent"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Receiver-side percent. Nothing in this class ties it to Percent or limits it to a range, so
    ''' the two sides can be set independently through ChangePercents or directly.
    ''' </summary>
    Private m_PercentReceiver As Decimal
    Public Property PercentReceiver() As Decimal
        Get
            Return m_PercentReceiver
        End Get
        Set(ByVal value As Decimal)
            If m_PercentReceiver <> value Then
                m_PercentReceiver = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PercentReceiver"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' The first of six provider-side Abt applicable amounts, one for each period slot. The setters
    ''' of this group keep AbtAmountApplicableTotal equal to the sum of these six fields after every
    ''' change.
    ''' </summary>
    Private m_AbtAmountApplicableFirst As Double
    Public Property AbtAmountApplicableFirst() As Double
        Get
            Return m_AbtAmountApplicableFirst
        End Get
        Set(ByVal value As Double)
            ' This guard is on the part itself. If First already holds 100, writing 100 again
            ' raises no event and skips the recomputation below, so a Total that was assigned
            ' directly in the meantime keeps its value.
            If m_AbtAmountApplicableFirst <> value Then
                m_AbtAmountApplicableFirst = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableFirst"))
                ' The sum is rebuilt from all six fields rather than adjusted by a difference, so
                ' a directly written Total is replaced, not added to. Example: with Second at 50
                ' and the rest at 0, setting First to 100 raises AbtAmountApplicableFirst, then
                ' AbtAmountApplicableTotal with a Total of 150. Because the Total is assigned
                ' through its property, its event fires only when the sum actually differs, and
                ' always after the part's own event.
                AbtAmountApplicableTotal = m_AbtAmountApplicableFirst + m_AbtAmountApplicableSecond + m_AbtAmountApplicableThird + m_AbtAmountApplicableFourth + m_AbtAmountApplicableFifth + m_AbtAmountApplicableSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second slot. The recomputation described in the First setter applies in the same way to each
    ''' of the six applicable slots.
    ''' </summary>
    Private m_AbtAmountApplicableSecond As Double
    Public Property AbtAmountApplicableSecond() As Double
        Get
            Return m_AbtAmountApplicableSecond
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableSecond <> value Then
                m_AbtAmountApplicableSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableSecond"))
                ' Continuing the example: with First at 100, lowering Second from 50 to 30 gives a
                ' Total of 130. Writing 30 again raises nothing at all, because the guard above
                ' stops before this line.
                AbtAmountApplicableTotal = m_AbtAmountApplicableFirst + m_AbtAmountApplicableSecond + m_AbtAmountApplicableThird + m_AbtAmountApplicableFourth + m_AbtAmountApplicableFifth + m_AbtAmountApplicableSixth
            End If
        End Set
    End Property
    Private m_AbtAmountApplicableThird As Double
    Public Property AbtAmountApplicableThird() As Double
        Get
            Return m_AbtAmountApplicableThird
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableThird <> value Then
                m_AbtAmountApplicableThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableThird"))
                ' Fields that were never set are zero and add nothing to the sum, so a row can be
                ' filled in any order and the Total is right after each step.
                AbtAmountApplicableTotal = m_AbtAmountApplicableFirst + m_AbtAmountApplicableSecond + m_AbtAmountApplicableThird + m_AbtAmountApplicableFourth + m_AbtAmountApplicableFifth + m_AbtAmountApplicableSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fourth slot. Its setter follows the same pattern: raise the part's event, then reassign the
    ''' total.
    ''' </summary>
    Private m_AbtAmountApplicableFourth As Double
    Public Property AbtAmountApplicableFourth() As Double
        Get
            Return m_AbtAmountApplicableFourth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableFourth <> value Then
                m_AbtAmountApplicableFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableFourth"))
                AbtAmountApplicableTotal = m_AbtAmountApplicableFirst + m_AbtAmountApplicableSecond + m_AbtAmountApplicableThird + m_AbtAmountApplicableFourth + m_AbtAmountApplicableFifth + m_AbtAmountApplicableSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fifth slot. Its setter raises its own event before the total is recomputed.
    ''' </summary>
    Private m_AbtAmountApplicableFifth As Double
    Public Property AbtAmountApplicableFifth() As Double
        Get
            Return m_AbtAmountApplicableFifth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableFifth <> value Then
                m_AbtAmountApplicableFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableFifth"))
                AbtAmountApplicableTotal = m_AbtAmountApplicableFirst + m_AbtAmountApplicableSecond + m_AbtAmountApplicableThird + m_AbtAmountApplicableFourth + m_AbtAmountApplicableFifth + m_AbtAmountApplicableSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Last of the six slots. There is no seventh field, so each group in this row holds exactly
    ''' six period amounts plus a total.
    ''' </summary>
    Private m_AbtAmountApplicableSixth As Double
    Public Property AbtAmountApplicableSixth() As Double
        Get
            Return m_AbtAmountApplicableSixth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableSixth <> value Then
                m_AbtAmountApplicableSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableSixth"))
                ' The parts are Double, so a sum such as 0.1 + 0.2 can differ in its last bit from
                ' a Total written as 0.3. The exact comparison in the Total setter then treats the
                ' two as different and raises the event.
                AbtAmountApplicableTotal = m_AbtAmountApplicableFirst + m_AbtAmountApplicableSecond + m_AbtAmountApplicableThird + m_AbtAmountApplicableFourth + m_AbtAmountApplicableFifth + m_AbtAmountApplicableSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Public and writable, so callers can assign it directly. The six applicable setters overwrite
    ''' it with their sum on the next change to any part, so a direct value holds only until then.
    ''' </summary>
    Private m_AbtAmountApplicableTotal As Double
    Public Property AbtAmountApplicableTotal() As Double
        Get
            Return m_AbtAmountApplicableTotal
        End Get
        Set(ByVal value As Double)
            ' An exact Double comparison: the event is skipped only when the new sum is
            ' bit-for-bit equal to the stored one.
            If m_AbtAmountApplicableTotal <> value Then
                m_AbtAmountApplicableTotal = value
                ' This is raised both for direct assignments and for recomputation from the six
                ' parts, so a listener cannot tell which of the two caused it.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableTotal"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Provider-side Abt amount for the first period slot. Unlike the applicable fields, none of
    ''' the six setters in this group touches AbtAmountTotal, so that total moves only when it is
    ''' assigned itself.
    ''' </summary>
    Private m_AbtAmountFirst As Double
    Public Property AbtAmountFirst() As Double
        Get
            Return m_AbtAmountFirst
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountFirst <> value Then
                m_AbtAmountFirst = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountFirst"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second slot of the plain Abt amounts. Its setter raises only its own event.
    ''' </summary>
    Private m_AbtAmountSecond As Double
    Public Property AbtAmountSecond() As Double
        Get
            Return m_AbtAmountSecond
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountSecond <> value Then
                m_AbtAmountSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountSecond"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Third slot. Changing it leaves every total in the class as it was.
    ''' </summary>
    Private m_AbtAmountThird As Double
    Public Property AbtAmountThird() As Double
        Get
            Return m_AbtAmountThird
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountThird <> value Then
                m_AbtAmountThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountThird"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fourth slot of the plain provider-side Abt amounts.
    ''' </summary>
    Private m_AbtAmountFourth As Double
    Public Property AbtAmountFourth() As Double
        Get
            Return m_AbtAmountFourth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountFourth <> value Then
                m_AbtAmountFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountFourth"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fifth slot of the plain provider-side Abt amounts.
    ''' </summary>
    Private m_AbtAmountFifth As Double
    Public Property AbtAmountFifth() As Double
        Get
            Return m_AbtAmountFifth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountFifth <> value Then
                m_AbtAmountFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountFifth"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Sixth and last plain provider-side Abt slot.
    ''' </summary>
    Private m_AbtAmountSixth As Double
    Public Property AbtAmountSixth() As Double
        Get
            Return m_AbtAmountSixth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountSixth <> value Then
                m_AbtAmountSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountSixth"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Only outside code writes this total: it is not derived here from AbtAmountFirst through
    ''' AbtAmountSixth. Whatever fills those amounts must also set this total if it is to match
    ''' their sum.
    ''' </summary>
    Private m_AbtAmountTotal As Double
    Public Property AbtAmountTotal() As Double
        Get
            Return m_AbtAmountTotal
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountTotal <> value Then
                m_AbtAmountTotal = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountTotal"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Receiver-side (B2) counterpart of the applicable amounts above, kept apart from the B1
    ''' fields. Its six setters keep AbtAmountApplicableB2Total in step in the same way.
    ''' </summary>
    Private m_AbtAmountApplicableB2First As Double
    Public Property AbtAmountApplicableB2First() As Double
        Get
            Return m_AbtAmountApplicableB2First
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2First <> value Then
                m_AbtAmountApplicableB2First = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2First"))
                ' Only B2 fields are summed here, so a provider-side change never alters the B2
                ' total, and the B1 setters likewise never touch this one.
                AbtAmountApplicableB2Total = m_AbtAmountApplicableB2First + m_AbtAmountApplicableB2Second + m_AbtAmountApplicableB2Third + m_AbtAmountApplicableB2Fourth + m_AbtAmountApplicableB2Fifth + m_AbtAmountApplicableB2Sixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second B2 slot. It recomputes the same B2 total as the First setter.
    ''' </summary>
    Private m_AbtAmountApplicableB2Second As Double
    Public Property AbtAmountApplicableB2Second() As Double
        Get
            Return m_AbtAmountApplicableB2Second
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2Second <> value Then
                m_AbtAmountApplicableB2Second = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2Second"))
                AbtAmountApplicableB2Total = m_AbtAmountApplicableB2First + m_AbtAmountApplicableB2Second + m_AbtAmountApplicableB2Third + m_AbtAmountApplicableB2Fourth + m_AbtAmountApplicableB2Fifth + m_AbtAmountApplicableB2Sixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Third B2 slot. Example: with the B2 parts at 10, 20 and 30 and the rest at 0, the B2
    ''' applicable total is 60.
    ''' </summary>
    Private m_AbtAmountApplicableB2Third As Double
    Public Property AbtAmountApplicableB2Third() As Double
        Get
            Return m_AbtAmountApplicableB2Third
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2Third <> value Then
                m_AbtAmountApplicableB2Third = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2Third"))
                AbtAmountApplicableB2Total = m_AbtAmountApplicableB2First + m_AbtAmountApplicableB2Second + m_AbtAmountApplicableB2Third + m_AbtAmountApplicableB2Fourth + m_AbtAmountApplicableB2Fifth + m_AbtAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_AbtAmountApplicableB2Fourth As Double
    Public Property AbtAmountApplicableB2Fourth() As Double
        Get
            Return m_AbtAmountApplicableB2Fourth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2Fourth <> value Then
                m_AbtAmountApplicableB2Fourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2Fourth"))
                AbtAmountApplicableB2Total = m_AbtAmountApplicableB2First + m_AbtAmountApplicableB2Second + m_AbtAmountApplicableB2Third + m_AbtAmountApplicableB2Fourth + m_AbtAmountApplicableB2Fifth + m_AbtAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_AbtAmountApplicableB2Fifth As Double
    Public Property AbtAmountApplicableB2Fifth() As Double
        Get
            Return m_AbtAmountApplicableB2Fifth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2Fifth <> value Then
                m_AbtAmountApplicableB2Fifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2Fifth"))
                AbtAmountApplicableB2Total = m_AbtAmountApplicableB2First + m_AbtAmountApplicableB2Second + m_AbtAmountApplicableB2Third + m_AbtAmountApplicableB2Fourth + m_AbtAmountApplicableB2Fifth + m_AbtAmountApplicableB2Sixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Sixth B2 applicable slot. Its setter is the last of the six that rebuild the B2 applicable
    ''' total.
    ''' </summary>
    Private m_AbtAmountApplicableB2Sixth As Double
    Public Property AbtAmountApplicableB2Sixth() As Double
        Get
            Return m_AbtAmountApplicableB2Sixth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2Sixth <> value Then
                m_AbtAmountApplicableB2Sixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2Sixth"))
                AbtAmountApplicableB2Total = m_AbtAmountApplicableB2First + m_AbtAmountApplicableB2Second + m_AbtAmountApplicableB2Third + m_AbtAmountApplicableB2Fourth + m_AbtAmountApplicableB2Fifth + m_AbtAmountApplicableB2Sixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' This works like AbtAmountApplicableTotal: it is derived from the six B2 applicable parts but
    ''' can still be set publicly, and a direct value is replaced on the next change to a part.
    ''' </summary>
    Private m_AbtAmountApplicableB2Total As Double
    Public Property AbtAmountApplicableB2Total() As Double
        Get
            Return m_AbtAmountApplicableB2Total
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountApplicableB2Total <> value Then
                m_AbtAmountApplicableB2Total = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountApplicableB2Total"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' The B2 Abt amounts, like the B1 ones, have no derived total; AbtAmountB2Total is set on its
    ''' own.
    ''' </summary>
    Private m_AbtAmountB2First As Double
    Public Property AbtAmountB2First() As Double
        Get
            Return m_AbtAmountB2First
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2First <> value Then
                m_AbtAmountB2First = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2First"))
            End If
        End Set
    End Property
    Private m_AbtAmountB2Second As Double
    Public Property AbtAmountB2Second() As Double
        Get
            Return m_AbtAmountB2Second
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2Second <> value Then
                m_AbtAmountB2Second = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2Second"))
            End If
        End Set
    End Property
    Private m_AbtAmountB2Third As Double
    Public Property AbtAmountB2Third() As Double
        Get
            Return m_AbtAmountB2Third
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2Third <> value Then
                m_AbtAmountB2Third = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2Third"))
            End If
        End Set
    End Property
    Private m_AbtAmountB2Fourth As Double
    Public Property AbtAmountB2Fourth() As Double
        Get
            Return m_AbtAmountB2Fourth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2Fourth <> value Then
                m_AbtAmountB2Fourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2Fourth"))
            End If
        End Set
    End Property
    Private m_AbtAmountB2Fifth As Double
    Public Property AbtAmountB2Fifth() As Double
        Get
            Return m_AbtAmountB2Fifth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2Fifth <> value Then
                m_AbtAmountB2Fifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2Fifth"))
            End If
        End Set
    End Property
    Private m_AbtAmountB2Sixth As Double
    Public Property AbtAmountB2Sixth() As Double
        Get
            Return m_AbtAmountB2Sixth
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2Sixth <> value Then
                m_AbtAmountB2Sixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2Sixth"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Free-standing like AbtAmountTotal: no setter in this class computes it.
    ''' </summary>
    Private m_AbtAmountB2Total As Double
    Public Property AbtAmountB2Total() As Double
        Get
            Return m_AbtAmountB2Total
        End Get
        Set(ByVal value As Double)
            If m_AbtAmountB2Total <> value Then
                m_AbtAmountB2Total = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbtAmountB2Total"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Exc group repeats the Abt layout field for field: six applicable amounts with a
    ''' maintained total and six plain amounts with a free-standing total, first for B1 and then for
    ''' B2. Code written for one group can be read for the other by swapping the prefix.
    ''' </summary>
    Private m_ExcAmountApplicableFirst As Double
    Public Property ExcAmountApplicableFirst() As Double
        Get
            Return m_ExcAmountApplicableFirst
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableFirst <> value Then
                m_ExcAmountApplicableFirst = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableFirst"))
                ' This recomputes ExcAmountApplicableTotal only. The Abt totals are untouched, so
                ' the two groups never mix even though they share the six slots.
                ExcAmountApplicableTotal = m_ExcAmountApplicableFirst + m_ExcAmountApplicableSecond + m_ExcAmountApplicableThird + m_ExcAmountApplicableFourth + m_ExcAmountApplicableFifth + m_ExcAmountApplicableSixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableSecond As Double
    Public Property ExcAmountApplicableSecond() As Double
        Get
            Return m_ExcAmountApplicableSecond
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableSecond <> value Then
                m_ExcAmountApplicableSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableSecond"))
                ExcAmountApplicableTotal = m_ExcAmountApplicableFirst + m_ExcAmountApplicableSecond + m_ExcAmountApplicableThird + m_ExcAmountApplicableFourth + m_ExcAmountApplicableFifth + m_ExcAmountApplicableSixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableThird As Double
    Public Property ExcAmountApplicableThird() As Double
        Get
            Return m_ExcAmountApplicableThird
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableThird <> value Then
                m_ExcAmountApplicableThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableThird"))
                ExcAmountApplicableTotal = m_ExcAmountApplicableFirst + m_ExcAmountApplicableSecond + m_ExcAmountApplicableThird + m_ExcAmountApplicableFourth + m_ExcAmountApplicableFifth + m_ExcAmountApplicableSixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableFourth As Double
    Public Property ExcAmountApplicableFourth() As Double
        Get
            Return m_ExcAmountApplicableFourth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableFourth <> value Then
                m_ExcAmountApplicableFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableFourth"))
                ExcAmountApplicableTotal = m_ExcAmountApplicableFirst + m_ExcAmountApplicableSecond + m_ExcAmountApplicableThird + m_ExcAmountApplicableFourth + m_ExcAmountApplicableFifth + m_ExcAmountApplicableSixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableFifth As Double
    Public Property ExcAmountApplicableFifth() As Double
        Get
            Return m_ExcAmountApplicableFifth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableFifth <> value Then
                m_ExcAmountApplicableFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableFifth"))
                ExcAmountApplicableTotal = m_ExcAmountApplicableFirst + m_ExcAmountApplicableSecond + m_ExcAmountApplicableThird + m_ExcAmountApplicableFourth + m_ExcAmountApplicableFifth + m_ExcAmountApplicableSixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableSixth As Double
    Public Property ExcAmountApplicableSixth() As Double
        Get
            Return m_ExcAmountApplicableSixth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableSixth <> value Then
                m_ExcAmountApplicableSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableSixth"))
                ' Last provider-side Exc applicable slot. After this setter the Exc applicable
                ' total again equals the sum of all six parts.
                ExcAmountApplicableTotal = m_ExcAmountApplicableFirst + m_ExcAmountApplicableSecond + m_ExcAmountApplicableThird + m_ExcAmountApplicableFourth + m_ExcAmountApplicableFifth + m_ExcAmountApplicableSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Derived like AbtAmountApplicableTotal from its six parts. Example: parts 200, 0, 0, 0, 0 and
    ''' 50 give 250. Setting the sixth part to 0 lowers the total to 200 and raises two events,
    ''' first the part's and then the total's.
    ''' </summary>
    Private m_ExcAmountApplicableTotal As Double
    Public Property ExcAmountApplicableTotal() As Double
        Get
            Return m_ExcAmountApplicableTotal
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableTotal <> value Then
                m_ExcAmountApplicableTotal = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableTotal"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Plain Exc amount for the first slot. As with AbtAmountFirst, no total is kept in step here.
    ''' </summary>
    Private m_ExcAmountFirst As Double
    Public Property ExcAmountFirst() As Double
        Get
            Return m_ExcAmountFirst
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountFirst <> value Then
                m_ExcAmountFirst = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountFirst"))
            End If
        End Set
    End Property
    Private m_ExcAmountSecond As Double
    Public Property ExcAmountSecond() As Double
        Get
            Return m_ExcAmountSecond
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountSecond <> value Then
                m_ExcAmountSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountSecond"))
            End If
        End Set
    End Property
    Private m_ExcAmountThird As Double
    Public Property ExcAmountThird() As Double
        Get
            Return m_ExcAmountThird
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountThird <> value Then
                m_ExcAmountThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountThird"))
            End If
        End Set
    End Property
    Private m_ExcAmountFourth As Double
    Public Property ExcAmountFourth() As Double
        Get
            Return m_ExcAmountFourth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountFourth <> value Then
                m_ExcAmountFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountFourth"))
            End If
        End Set
    End Property
    Private m_ExcAmountFifth As Double
    Public Property ExcAmountFifth() As Double
        Get
            Return m_ExcAmountFifth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountFifth <> value Then
                m_ExcAmountFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountFifth"))
            End If
        End Set
    End Property
    Private m_ExcAmountSixth As Double
    Public Property ExcAmountSixth() As Double
        Get
            Return m_ExcAmountSixth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountSixth <> value Then
                m_ExcAmountSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountSixth"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Not recomputed from ExcAmountFirst through ExcAmountSixth. It changes only when it is
    ''' assigned directly.
    ''' </summary>
    Private m_ExcAmountTotal As Double
    Public Property ExcAmountTotal() As Double
        Get
            Return m_ExcAmountTotal
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountTotal <> value Then
                m_ExcAmountTotal = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountTotal"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Receiver-side Exc applicable amounts. Each of the six setters rebuilds
    ''' ExcAmountApplicableB2Total from these six fields.
    ''' </summary>
    Private m_ExcAmountApplicableB2First As Double
    Public Property ExcAmountApplicableB2First() As Double
        Get
            Return m_ExcAmountApplicableB2First
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2First <> value Then
                m_ExcAmountApplicableB2First = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2First"))
                ' Only the B2 Exc applicable fields go into this sum. The B1 Exc total and both
                ' Abt totals are unaffected.
                ExcAmountApplicableB2Total = m_ExcAmountApplicableB2First + m_ExcAmountApplicableB2Second + m_ExcAmountApplicableB2Third + m_ExcAmountApplicableB2Fourth + m_ExcAmountApplicableB2Fifth + m_ExcAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableB2Second As Double
    Public Property ExcAmountApplicableB2Second() As Double
        Get
            Return m_ExcAmountApplicableB2Second
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2Second <> value Then
                m_ExcAmountApplicableB2Second = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2Second"))
                ExcAmountApplicableB2Total = m_ExcAmountApplicableB2First + m_ExcAmountApplicableB2Second + m_ExcAmountApplicableB2Third + m_ExcAmountApplicableB2Fourth + m_ExcAmountApplicableB2Fifth + m_ExcAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableB2Third As Double
    Public Property ExcAmountApplicableB2Third() As Double
        Get
            Return m_ExcAmountApplicableB2Third
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2Third <> value Then
                m_ExcAmountApplicableB2Third = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2Third"))
                ExcAmountApplicableB2Total = m_ExcAmountApplicableB2First + m_ExcAmountApplicableB2Second + m_ExcAmountApplicableB2Third + m_ExcAmountApplicableB2Fourth + m_ExcAmountApplicableB2Fifth + m_ExcAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableB2Fourth As Double
    Public Property ExcAmountApplicableB2Fourth() As Double
        Get
            Return m_ExcAmountApplicableB2Fourth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2Fourth <> value Then
                m_ExcAmountApplicableB2Fourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2Fourth"))
                ExcAmountApplicableB2Total = m_ExcAmountApplicableB2First + m_ExcAmountApplicableB2Second + m_ExcAmountApplicableB2Third + m_ExcAmountApplicableB2Fourth + m_ExcAmountApplicableB2Fifth + m_ExcAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableB2Fifth As Double
    Public Property ExcAmountApplicableB2Fifth() As Double
        Get
            Return m_ExcAmountApplicableB2Fifth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2Fifth <> value Then
                m_ExcAmountApplicableB2Fifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2Fifth"))
                ExcAmountApplicableB2Total = m_ExcAmountApplicableB2First + m_ExcAmountApplicableB2Second + m_ExcAmountApplicableB2Third + m_ExcAmountApplicableB2Fourth + m_ExcAmountApplicableB2Fifth + m_ExcAmountApplicableB2Sixth
            End If
        End Set
    End Property
    Private m_ExcAmountApplicableB2Sixth As Double
    Public Property ExcAmountApplicableB2Sixth() As Double
        Get
            Return m_ExcAmountApplicableB2Sixth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2Sixth <> value Then
                m_ExcAmountApplicableB2Sixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2Sixth"))
                ExcAmountApplicableB2Total = m_ExcAmountApplicableB2First + m_ExcAmountApplicableB2Second + m_ExcAmountApplicableB2Third + m_ExcAmountApplicableB2Fourth + m_ExcAmountApplicableB2Fifth + m_ExcAmountApplicableB2Sixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Sum of the six receiver-side Exc applicable parts, written by their setters. A direct
    ''' assignment lasts until one of those parts next changes.
    ''' </summary>
    Private m_ExcAmountApplicableB2Total As Double
    Public Property ExcAmountApplicableB2Total() As Double
        Get
            Return m_ExcAmountApplicableB2Total
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountApplicableB2Total <> value Then
                m_ExcAmountApplicableB2Total = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountApplicableB2Total"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Plain receiver-side Exc amount for the first slot. Like the other plain amounts, it feeds no
    ''' total.
    ''' </summary>
    Private m_ExcAmountB2First As Double
    Public Property ExcAmountB2First() As Double
        Get
            Return m_ExcAmountB2First
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2First <> value Then
                m_ExcAmountB2First = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2First"))
            End If
        End Set
    End Property
    Private m_ExcAmountB2Second As Double
    Public Property ExcAmountB2Second() As Double
        Get
            Return m_ExcAmountB2Second
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2Second <> value Then
                m_ExcAmountB2Second = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2Second"))
            End If
        End Set
    End Property
    Private m_ExcAmountB2Third As Double
    Public Property ExcAmountB2Third() As Double
        Get
            Return m_ExcAmountB2Third
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2Third <> value Then
                m_ExcAmountB2Third = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2Third"))
            End If
        End Set
    End Property
    Private m_ExcAmountB2Fourth As Double
    Public Property ExcAmountB2Fourth() As Double
        Get
            Return m_ExcAmountB2Fourth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2Fourth <> value Then
                m_ExcAmountB2Fourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2Fourth"))
            End If
        End Set
    End Property
    Private m_ExcAmountB2Fifth As Double
    Public Property ExcAmountB2Fifth() As Double
        Get
            Return m_ExcAmountB2Fifth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2Fifth <> value Then
                m_ExcAmountB2Fifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2Fifth"))
            End If
        End Set
    End Property
    Private m_ExcAmountB2Sixth As Double
    Public Property ExcAmountB2Sixth() As Double
        Get
            Return m_ExcAmountB2Sixth
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2Sixth <> value Then
                m_ExcAmountB2Sixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2Sixth"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Free-standing like the other plain totals. Of the eight totals in this class, only the four
    ''' applicable ones are derived automatically.
    ''' </summary>
    Private m_ExcAmountB2Total As Double
    Public Property ExcAmountB2Total() As Double
        Get
            Return m_ExcAmountB2Total
        End Get
        Set(ByVal value As Double)
            If m_ExcAmountB2Total <> value Then
                m_ExcAmountB2Total = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcAmountB2Total"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Sets the provider (Percent) and receiver (PercentReceiver) percents. A negative value leaves that
    ''' side as it is. With Overwrite False and OnlyIfZero True only a percent still at zero is set.
    ''' </summary>
    Public Sub ChangePercents(ByVal ProviderPercent As Decimal, ByVal ReceiverPercent As Decimal, ByVal Overwrite As Boolean, ByVal OnlyIfZero As Boolean)
        ' AndAlso short-circuits, so a negative ProviderPercent skips this side before the flags
        ' are read. Example: with Percent at 0 and PercentReceiver at 40, a call with (60, -1,
        ' False, True) sets Percent to 60 and leaves PercentReceiver at 40. Repeating the call
        ' with (70, 30, False, True) changes nothing, since neither percent is zero any more.
        If ProviderPercent >= 0 AndAlso (Overwrite OrElse (OnlyIfZero AndAlso Percent = 0)) Then Percent = ProviderPercent
        ' This is checked independently of the line above, so one side can change while the other
        ' does not. With Overwrite True the zero check is skipped and even a zero is written,
        ' which is the way to clear a percent. With both flags False the call sets nothing. The
        ' assignment goes through the property, so an event fires only if the value actually
        ' differs.
        If ReceiverPercent >= 0 AndAlso (Overwrite OrElse (OnlyIfZero AndAlso PercentReceiver = 0)) Then PercentReceiver = ReceiverPercent
    End Sub

    ''' <summary>
    ''' Leaves every field at its default: Notification and SerialNo are Nothing, and both percents
    ''' and all amounts are zero. The derived totals are also zero, which matches the sum of six
    ''' zero parts.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Assigns through the properties rather than the fields, so the same change guards run. No
    ''' handler can be attached yet, so any events raised here reach no listener.
    ''' </summary>
    Public Sub New(ByVal pNotification As String, ByVal pSerialNo As String, ByVal pPercent As Decimal)
        Notification = pNotification
        SerialNo = pSerialNo
        ' A pPercent of zero matches the default, so nothing is stored and no event is raised.
        ' This constructor does not set PercentReceiver, which stays zero until ChangePercents or
        ' its own property sets it.
        Percent = pPercent
    End Sub

    ''' <summary>
    ''' The one event raised by every setter, with Me as sender and the property name passed as a
    ''' literal string. Those strings must match the property names exactly, since binding code
    ''' matches them by text.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
