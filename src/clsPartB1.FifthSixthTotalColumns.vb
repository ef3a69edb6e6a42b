' Holds asset and liability amounts as Double properties in three groups, the Fifth, Sixth and
' Total columns, each backed by its own m_ field. Every setter follows one path: it ignores an
' assignment equal to the stored value; otherwise it stores the value, sets the shared m_Changed
' flag, raises PropertyChanged with the property's name, and calls ReCalculate unless
' IsBusyInCalculating is True. Because notification comes before ReCalculate, a PropertyChanged
' handler sees the new entry before any recalculation has run. A few Total setters add a step at
' the end: three raise NotSelectedAsProvideOrReceiver when IsProvider is False and the new value
' is non-zero, and one calls AutofillAdvalorem.
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Fixed Assets"
    ''' <summary>
    ''' The Fifth column starts at index 9, so the number in a property name does not match the item
    ''' number in its trailing comment. For example, B1_9_Fifth carries item 1 and B1_21_Fifth
    ''' carries item 13.
    ''' </summary>
    Public Property B1_9_Fifth() As Double '1. Immovable property
        Get
            ' Getters only return the backing field. Reading never raises an event or runs
            ' ReCalculate, so a bound view can read these as often as it needs.
            Return m_B1_9_Fifth
        End Get
        Set(ByVal Value As Double)
            ' This is an exact Double comparison. A difference as small as 0.30000000000000004
            ' against 0.3 counts as a change and runs the full update. Re-assigning the same value
            ' does nothing, and m_Changed is not touched. NaN never equals itself, so assigning
            ' NaN passes this test every time.
            If m_B1_9_Fifth <> Value Then
                ' The value is stored first, so any PropertyChanged handler or ReCalculate that
                ' reads B1_9_Fifth sees the new amount, not the old one.
                m_B1_9_Fifth = Value
                ' These setters only ever set m_Changed to True and never clear it. One edit to
                ' any entry leaves the flag raised for the whole object.
                m_Changed = True
                ' The name is a string literal and must match the property name exactly. If the
                ' property is renamed without updating this string, bound consumers listen for a
                ' name that is never raised.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_9_Fifth"))
                ' While IsBusyInCalculating is True, the value is still stored, flagged and
                ' announced, but no further ReCalculate call is made from this setter.
                If Not IsBusyInCalculating Then
                    ' ReCalculate runs after the event. During a PropertyChanged handler for this
                    ' property, any figures that ReCalculate derives still hold their previous
                    ' values.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_10_Fifth() As Double '2. Movable property
        Get
            Return m_B1_10_Fifth
        End Get
        Set(ByVal Value As Double)
            ' Example: with m_B1_10_Fifth at 0, assigning 2500 stores 2500, sets m_Changed, raises
            ' one PropertyChanged for B1_10_Fifth and calls ReCalculate once. Assigning 2500 again
            ' produces none of these.
            If m_B1_10_Fifth <> Value Then
                m_B1_10_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_10_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_11_Fifth() As Double '3. Shares
        Get
            Return m_B1_11_Fifth
        End Get
        Set(ByVal Value As Double)
            ' Changing B1_11_Fifth from 100 to 150 and back to 100 raises two PropertyChanged
            ' events and two ReCalculate calls. m_Changed stays True even though the final value
            ' equals the starting one.
            If m_B1_11_Fifth <> Value Then
                m_B1_11_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_11_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_12_Fifth() As Double '4. Deposits & Loans
        Get
            Return m_B1_12_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_12_Fifth <> Value Then
                m_B1_12_Fifth = Value
                m_Changed = True
                ' RaiseEvent calls handlers synchronously on the caller's thread. An exception
                ' thrown by a handler leaves the setter before ReCalculate is reached, and the new
                ' value and m_Changed stay set.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_12_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_13_Fifth() As Double '5. Jewellery
        Get
            Return m_B1_13_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_13_Fifth <> Value Then
                m_B1_13_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_13_Fifth"))
                If Not IsBusyInCalculating Then
                    ' If ReCalculate throws, the stored value and m_Changed keep their new state,
                    ' because both were updated before this call.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_14_Fifth() As Double '6. Virtual Digital Asset
        Get
            Return m_B1_14_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_14_Fifth <> Value Then
                m_B1_14_Fifth = Value
                m_Changed = True
                ' Virtual Digital Asset is item 6 here, B1_16_Sixth in the Sixth column and
                ' B1_17_Total in the Total group. Matching entries across columns must go by
                ' label, not by the index in the name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_14_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_15_Fifth() As Double '7. Cash on Hand
        Get
            Return m_B1_15_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_15_Fifth <> Value Then
                m_B1_15_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_15_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_16_Fifth() As Double '8. Others
        Get
            Return m_B1_16_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_16_Fifth <> Value Then
                m_B1_16_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_16_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Although labelled Total, this setter adds nothing up. It stores whatever it is given and
    ''' follows the same path as the input entries, so a value written here by any caller is kept as
    ''' given.
    ''' </summary>
    Public Property B1_17_Fifth() As Double '9. Total
        Get
            Return m_B1_17_Fifth
        End Get
        Set(ByVal Value As Double)
            ' If this total is written while IsBusyInCalculating is True, the guard below skips
            ' the nested ReCalculate. If it is written while the flag is False, it triggers a full
            ' ReCalculate like any other entry.
            If m_B1_17_Fifth <> Value Then
                m_B1_17_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_17_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_18_Fifth() As Double '10. Loan / advance given
        Get
            Return m_B1_18_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_18_Fifth <> Value Then
                m_B1_18_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_18_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Negative and fractional amounts are accepted as entered. No setter in these groups rejects,
    ''' rounds or clamps a value.
    ''' </summary>
    Public Property B1_19_Fifth() As Double '11. Brought Forward Losses
        Get
            Return m_B1_19_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_19_Fifth <> Value Then
                m_B1_19_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_19_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_20_Fifth() As Double '12. Capital Account Deficit
        Get
            Return m_B1_20_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_20_Fifth <> Value Then
                m_B1_20_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_20_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total Liabilities is a plain stored entry with the same change test. A write of the value it
    ''' already holds raises no event and leaves m_Changed as it was.
    ''' </summary>
    Public Property B1_21_Fifth() As Double '13. Total Liabilities
        Get
            Return m_B1_21_Fifth
        End Get
        Set(ByVal Value As Double)
            If m_B1_21_Fifth <> Value Then
                m_B1_21_Fifth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_21_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Sixth column numbers its properties from 1, so here, unlike the Fifth column, the index
    ''' in the name matches the item number in the trailing comment.
    ''' </summary>
    Public Property B1_1_Sixth() As Double '1. Fixed Deposits
        Get
            Return m_B1_1_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_1_Sixth <> Value Then
                m_B1_1_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_1_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_2_Sixth() As Double '2. Saving deposits
        Get
            Return m_B1_2_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_2_Sixth <> Value Then
                m_B1_2_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_2_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_3_Sixth() As Double '3. Bonds / debentures
        Get
            Return m_B1_3_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_3_Sixth <> Value Then
                m_B1_3_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_3_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_4_Sixth() As Double '4. Company deposits
        Get
            Return m_B1_4_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_4_Sixth <> Value Then
                m_B1_4_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_4_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_5_Sixth() As Double '5. Shares
        Get
            Return m_B1_5_Sixth
        End Get
        Set(ByVal Value As Double)
            ' Shares appears in both columns, as B1_11_Fifth and B1_5_Sixth. They are separate
            ' fields, and writing one never changes or announces the other.
            If m_B1_5_Sixth <> Value Then
                m_B1_5_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_5_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_6_Sixth() As Double '6. Mutual fund
        Get
            Return m_B1_6_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_6_Sixth <> Value Then
                m_B1_6_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_6_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_7_Sixth() As Double '7. Life Insurance
        Get
            Return m_B1_7_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_7_Sixth <> Value Then
                m_B1_7_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_7_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_8_Sixth() As Double '8. Other Accounts
        Get
            Return m_B1_8_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_8_Sixth <> Value Then
                m_B1_8_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_8_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_9_Sixth() As Double '9. Deposit in No. 9 account
        Get
            Return m_B1_9_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_9_Sixth <> Value Then
                m_B1_9_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_9_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_10_Sixth() As Double '10. Deposit in other Islamic modes for me (not tenable
        Get
            Return m_B1_10_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_10_Sixth <> Value Then
                m_B1_10_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_10_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_11_Sixth() As Double '11. Deposit under to Co-operative Society
        Get
            Return m_B1_11_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_11_Sixth <> Value Then
                m_B1_11_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_11_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_12_Sixth() As Double '12. NSS / NSC
        Get
            Return m_B1_12_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_12_Sixth <> Value Then
                m_B1_12_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_12_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_13_Sixth() As Double '13.  Employees Provident fund
        Get
            Return m_B1_13_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_13_Sixth <> Value Then
                m_B1_13_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_13_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_14_Sixth() As Double '14. PPF and Other Retirement Benefit
        Get
            Return m_B1_14_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_14_Sixth <> Value Then
                m_B1_14_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_14_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_15_Sixth() As Double '15. Pension Funds
        Get
            Return m_B1_15_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_15_Sixth <> Value Then
                m_B1_15_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_15_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_16_Sixth() As Double '16. Virtual Digital Asset
        Get
            Return m_B1_16_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_16_Sixth <> Value Then
                m_B1_16_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_16_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_17_Sixth() As Double '17. Others
        Get
            Return m_B1_17_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_17_Sixth <> Value Then
                m_B1_17_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_17_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_18_Sixth() As Double '18. Loan / advance given
        Get
            Return m_B1_18_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_18_Sixth <> Value Then
                m_B1_18_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_18_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like B1_17_Fifth, this total is stored as given. The setter does not add up items 1 to 18 of
    ''' this column.
    ''' </summary>
    Public Property B1_19_Sixth() As Double '19. Total
        Get
            Return m_B1_19_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_19_Sixth <> Value Then
                m_B1_19_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_19_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Brought Forward Losses is B1_19_Fifth but B1_20_Sixth, and Capital Account Deficit is
    ''' B1_20_Fifth but B1_21_Sixth. The same index names different items in the two columns.
    ''' </summary>
    Public Property B1_20_Sixth() As Double '20 Brought Forward Losses
        Get
            Return m_B1_20_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_20_Sixth <> Value Then
                m_B1_20_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_20_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_21_Sixth() As Double '21. Capital Account Deficit
        Get
            Return m_B1_21_Sixth
        End Get
        Set(ByVal Value As Double)
            If m_B1_21_Sixth <> Value Then
                m_B1_21_Sixth = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_21_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
#End Region

#Region "Total Details of Fixed Assets"

    ''' <summary>
    ''' Total entries are stored values of their own. For example, this setter never adds
    ''' B1_18_Fifth and B1_18_Sixth into B1_18_Total, although all three carry the Loan / advance
    ''' given label.
    ''' </summary>
    Public Property B1_1_Total() As Double '1) saving deposits held in
        Get
            Return m_B1_1_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_1_Total <> Value Then
                m_B1_1_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_1_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_2_Total() As Double '2) Fixed Deposita held in or outside India (Total balance in India and outside India in all of assessee’s own account and other accounts where assessee had signing authority) 
        Get
            Return m_B1_2_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_2_Total <> Value Then
                m_B1_2_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_2_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_3_Total() As Double '3) Deposit with forth company or a cooperative society
        Get
            Return m_B1_3_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_3_Total <> Value Then
                m_B1_3_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_3_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_4_Total() As Double '4) Any financial interest in any entity
        Get
            Return m_B1_4_Total
        End Get
        Set(ByVal Value As Double)
            ' Example: setting B1_4_Total from 0 to 1200 while IsBusyInCalculating is True stores
            ' 1200, sets m_Changed and raises PropertyChanged, but makes no ReCalculate call from
            ' here.
            If m_B1_4_Total <> Value Then
                m_B1_4_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_4_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_5_Total() As Double '5) Share / Debentures in any company or other assets
        Get
            Return m_B1_5_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_5_Total <> Value Then
                m_B1_5_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_5_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_6_Total() As Double '6) Loan or loans given
        Get
            Return m_B1_6_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_6_Total <> Value Then
                m_B1_6_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_6_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_7_Total() As Double '7) Life ensuare (Sum insured in all insurance policies)
        Get
            Return m_B1_7_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_7_Total <> Value Then
                m_B1_7_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_7_Total"))
                ' ReCalculate, when it runs, comes before the provider check below. Any handler of
                ' NotSelectedAsProvideOrReceiver therefore sees figures already recalculated for
                ' this assignment.
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
                ' The test uses the incoming Value and is not gated by IsBusyInCalculating. With
                ' IsProvider False, a change from 0 to 500 raises the event and a change from 500
                ' to 0 does not. With IsProvider True, no change raises it. Because the test sits
                ' inside the change test, re-entering the same non-zero amount does not raise it
                ' again.
                If IsProvider = False AndAlso Value <> 0 Then
                    ' The EventArgs carries no data. A handler gets only this object as sender and
                    ' cannot tell from the arguments which of the three entries raised it.
                    RaiseEvent NotSelectedAsProvideOrReceiver(Me, New EventArgs)
                End If
            End If
        End Set
    End Property

    Public Property B1_8_Total() As Double '8) Accounts of investment in bank or company or other Financial Institution (Total Balance of all account)
        Get
            Return m_B1_8_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_8_Total <> Value Then
                m_B1_8_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_8_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_9_Total() As Double '9) Deposit in no 9 account
        Get
            Return m_B1_9_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_9_Total <> Value Then
                m_B1_9_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_9_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_10_Total() As Double '10) Deposit in other Islamic mode
        Get
            Return m_B1_10_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_10_Total <> Value Then
                m_B1_10_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_10_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_11_Total() As Double '11) Deposit under Co-operative Society
        Get
            Return m_B1_11_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_11_Total <> Value Then
                m_B1_11_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_11_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each setter raises PropertyChanged only for its own name. A derived figure that changes as a
    ''' result is announced only if it is assigned through its own setter.
    ''' </summary>
    Public Property B1_12_Total() As Double
        Get
            Return m_B1_12_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_12_Total <> Value Then
                m_B1_12_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_12_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_13_Total() As Double '13) Employee Provident Fund
        Get
            Return m_B1_13_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_13_Total <> Value Then
                m_B1_13_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_13_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
                ' The test is Value <> 0, not Value > 0. Setting B1_13_Total to -100 with
                ' IsProvider False still raises the event.
                If IsProvider = False AndAlso Value <> 0 Then
                    RaiseEvent NotSelectedAsProvideOrReceiver(Me, New EventArgs)
                End If
            End If
        End Set
    End Property

    Public Property B1_14_Total() As Double '14) PPF and other retirement benefit account hold in India or out side India
        Get
            Return m_B1_14_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_14_Total <> Value Then
                m_B1_14_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_14_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
                ' AutofillAdvalorem is called on every real change, whether or not
                ' IsBusyInCalculating is set, so unlike ReCalculate it also runs for values
                ' written while that flag is True. When ReCalculate does run, it has already
                ' finished before this call.
                AutofillAdvalorem()
            End If
        End Set
    End Property

    Public Property B1_15_Total() As Double '15) Pension funs
        Get
            Return m_B1_15_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_15_Total <> Value Then
                m_B1_15_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_15_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' This setter has no extra step after ReCalculate, unlike its neighbours B1_14_Total and
    ''' B1_17_Total.
    ''' </summary>
    Public Property B1_16_Total() As Double
        Get
            Return m_B1_16_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_16_Total <> Value Then
                m_B1_16_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_16_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_17_Total() As Double '17) Virtual Digital Assets
        Get
            Return m_B1_17_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_17_Total <> Value Then
                m_B1_17_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_17_Total"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
                ' Example: with IsProvider False and m_B1_17_Total at 0, assigning 0.01 raises the
                ' event, since any non-zero amount counts however small.
                If IsProvider = False AndAlso Value <> 0 Then
                    RaiseEvent NotSelectedAsProvideOrReceiver(Me, New EventArgs)
                End If
            End If
        End Set
    End Property

    Public Property B1_18_Total() As Double '18) Loan / Advance Given
        Get
            Return m_B1_18_Total
        End Get
        Set(ByVal Value As Double)
            If m_B1_18_Total <> Value Then
                m_B1_18_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_18_Total"))
                If Not IsBusyInCalculating Then
                    ' Here the pattern has no provider check. A non-zero loan total never raises
                    ' NotSelectedAsProvideOrReceiver from this setter.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property B1_19_Total() As Double '19) Liability
        Get
            Return m_B1_19_Total
        End Get
        Set(ByVal Value As Double)
            ' Example: going from 1000 to 1000.0 is no change, because both are the same Double.
            ' Neither m_Changed nor PropertyChanged is touched.
            If m_B1_19_Total <> Value Then
                m_B1_19_Total = Value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_19_Total"))
                If Not IsBusyInCalculating Then
                    ' As the last setter in the group, this one shows the plain sequence: store
                    ' the value, flag the change, notify, then recalculate only when no
                    ' calculation flag is set.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

#End Region

End Class
