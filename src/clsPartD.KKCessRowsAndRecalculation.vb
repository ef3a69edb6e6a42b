Imports System.ComponentModel

Partial Public Class clsPartD
    Implements INotifyPropertyChanged

#Region "Properties (SB cess, KK cess)"
    ''' <summary>
    ''' With AutoFillDA1Row on and SBCessPayableTotalRow set, ReCalculate overwrites this cell with
    ''' the payable SixthColumn less the sixth cells of DA2, DA3, DA4, DA4_1 and DA5. A value typed
    ''' here therefore lasts only while that auto-fill is off. Example: payable 500 and other sixth
    ''' cells 120 and 30 give 350, whatever was entered.
    ''' </summary>
    Public Property DA1_Sixth() As Double
        Get
            Return m_DA1_Sixth
        End Get
        Set(ByVal value As Double)
            ' The guard compares Doubles exactly, so a rounding difference such as
            ' 0.30000000000000004 against 0.3 counts as a change. NaN never equals itself, so
            ' assigning NaN passes the guard every time and notifies again.
            If Not m_DA1_Sixth = value Then
                m_DA1_Sixth = value
                ' The dirty flag is set on every real change, including the ones ReCalculate makes
                ' to derived cells. A pass that runs after Changed was reset to False sets it back
                ' to True if any derived cell moves.
                m_Changed = True
                ' The notification for this cell goes out before the recalculation. A listener
                ' therefore sees the new input while the dependent cells still hold their old
                ' values. Each dependent cell that then moves raises its own PropertyChanged from
                ' inside ReCalculate.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Sixth"))
                ' During a pass IsBusyInCalculating is True, so assignments made by ReCalculate
                ' stop here and start no second pass. From outside, one edit starts one full pass
                ' over the D, DA and DB tables, not over the DA table alone.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a derived cell. ReCalculate sets it to the sum of the six DA1 cells, so a value
    ''' written from outside is replaced at once unless a pass is already running. Example: DA1
    ''' cells 350, 0, 0, 0, 0, 150 give 500.
    ''' </summary>
    Public Property DA1_Total() As Double
        Get
            Return m_DA1_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA1_Total = value Then
                m_DA1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Total"))
                ' Suppose a value written from outside differs from the DA1 row sum. The pass
                ' started here sets the sum back through this same setter. Listeners then get two
                ' PropertyChanged and two CashPaymentRowChanged notifications for the one
                ' assignment: one pair for the nested assignment, and the outer event after the
                ' pass.
                If Not IsBusyInCalculating Then ReCalculate()
                ' ReCalculate also raises this event when it changes the total itself. That
                ' happens mid-pass: the D table and the DA1 cells are done, but the DA2 to DA5
                ' totals, DA6 and the DB table are not yet refreshed, so a handler reads those at
                ' their old values.
                RaiseEvent CashPaymentRowChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Input cell. ReCalculate subtracts it when auto-filling DA1_Sixth and adds it into DA6_Sixth.
    ''' With auto-fill on, raising it by 10 lowers DA1_Sixth by 10 and leaves DA6_Sixth at the
    ''' payable amount. With auto-fill off, DA6_Sixth rises by 10 instead.
    ''' </summary>
    Public Property DA2_Sixth() As Double
        Get
            Return m_DA2_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_Sixth = value Then
                m_DA2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ReCalculate rebuilds this total from the six DA2 cells and adds it into DA6_Total. Nothing
    ''' rebuilds the cells from the total, so the row sum always wins over a value set here once a
    ''' pass runs.
    ''' </summary>
    Public Property DA2_Total() As Double
        Get
            Return m_DA2_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_Total = value Then
                m_DA2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The five sixth-column amounts that reduce DA1_Sixth can exceed the payable SixthColumn.
    ''' DA1_Sixth then goes negative, because ReCalculate applies no floor. Example: payable 100 and
    ''' other cells summing to 150 give -50.
    ''' </summary>
    Public Property DA3_Sixth() As Double
        Get
            Return m_DA3_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DA3_Sixth = value Then
                m_DA3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like every row total, this is refreshed on the next pass. Example: DA3 cells 100, 0, 0, 0,
    ''' 0, 50 give 150, which then also lands in DA6_Total.
    ''' </summary>
    Public Property DA3_Total() As Double
        Get
            Return m_DA3_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA3_Total = value Then
                m_DA3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' DA4 and DA4_1 are separate rows. Both sixth cells are subtracted for DA1_Sixth and both are
    ''' added into DA6_Sixth, so an amount entered in both is counted twice.
    ''' </summary>
    Public Property DA4_Sixth() As Double
        Get
            Return m_DA4_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_Sixth = value Then
                m_DA4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This sums the DA4 cells only. The DA4_1 cells go to DA4_1_Total, so DA6_Total counts each of
    ''' the two rows once.
    ''' </summary>
    Public Property DA4_Total() As Double
        Get
            Return m_DA4_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_Total = value Then
                m_DA4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ReCalculate puts each DA4_1 cell both in the amount taken off the payable column for DA1 and
    ''' in the DA6 column sum. With auto-fill on, entering 40 here lowers DA1_First by 40 and leaves
    ''' DA6_First unchanged.
    ''' </summary>
    Public Property DA4_1_First() As Double
        Get
            Return m_DA4_1_First
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_First = value Then
                m_DA4_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Slots are independent in ReCalculate. This cell affects DA1_Second and DA6_Second, and
    ''' reaches other columns only through DA4_1_Total and DA6_Total.
    ''' </summary>
    Public Property DA4_1_Second() As Double
        Get
            Return m_DA4_1_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_Second = value Then
                m_DA4_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ColumnHeader gives slot Third an empty label for any unit period other than Monthly.
    ''' ReCalculate still adds whatever this cell holds into DA4_1_Total and DA6_Third, so a value
    ''' left over from monthly entry still counts in a quarterly return.
    ''' </summary>
    Public Property DA4_1_Third() As Double
        Get
            Return m_DA4_1_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_Third = value Then
                m_DA4_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' For monthly returns this slot is labelled July in April_September and January in
    ''' October_March. The stored value and its place in ReCalculate stay the same; only the header
    ''' text depends on ReturnPeriod.
    ''' </summary>
    Public Property DA4_1_Fourth() As Double
        Get
            Return m_DA4_1_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_Fourth = value Then
                m_DA4_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA4_1_Fifth() As Double
        Get
            Return m_DA4_1_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_Fifth = value Then
                m_DA4_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the Third to Fifth slots, this cell has no header in a quarterly return but is still
    ''' summed into DA4_1_Total and DA6_Sixth.
    ''' </summary>
    Public Property DA4_1_Sixth() As Double
        Get
            Return m_DA4_1_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_Sixth = value Then
                m_DA4_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ReCalculate rebuilds this from the six DA4_1 cells and includes it in DA6_Total next to
    ''' DA4_Total.
    ''' </summary>
    Public Property DA4_1_Total() As Double
        Get
            Return m_DA4_1_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_1_Total = value Then
                m_DA4_1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_1_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' DA5 is the last row that ReCalculate subtracts for DA1 and adds for DA6. DA6 itself is never
    ''' part of the subtraction.
    ''' </summary>
    Public Property DA5_Sixth() As Double
        Get
            Return m_DA5_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_Sixth = value Then
                m_DA5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This total is rebuilt from the DA5 cells and is the last addend of DA6_Total.
    ''' </summary>
    Public Property DA5_Total() As Double
        Get
            Return m_DA5_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_Total = value Then
                m_DA5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' DA6 is the column-total row. ReCalculate sets DA6_Fifth to the sum of the fifth cells of DA1
    ''' to DA5 and DA4_1. A value written from outside is replaced at once, showing as two
    ''' PropertyChanged notifications: one for the written value and one for the sum.
    ''' </summary>
    Public Property DA6_Fifth() As Double
        Get
            Return m_DA6_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_Fifth = value Then
                m_DA6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' With auto-fill on, a finished pass leaves this equal to the payable SixthColumn up to Double
    ''' rounding, because DA1_Sixth absorbs the difference. Example: payable 500 and other cells 150
    ''' give DA1_Sixth 350 and DA6_Sixth 500.
    ''' </summary>
    Public Property DA6_Sixth() As Double
        Get
            Return m_DA6_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_Sixth = value Then
                m_DA6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is built from the row totals, not the DA6 cells. The two routes agree because
    ''' ReCalculate refreshes every DA row total before it reaches DA6_Total.
    ''' </summary>
    Public Property DA6_Total() As Double
        Get
            Return m_DA6_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_Total = value Then
                m_DA6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' With AutoFillDB1Row on and KrishiCessPayableTotalRow set, ReCalculate replaces this with the
    ''' payable FirstColumn less the first cells of DB2 to DB7. DB8, being the total row, is not
    ''' subtracted.
    ''' </summary>
    Public Property DB1_First() As Double
        Get
            Return m_DB1_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_First = value Then
                m_DB1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Whether this cell is typed or auto-filled, ReCalculate adds it into DB1_Total and DB8_Second
    ''' on every pass.
    ''' </summary>
    Public Property DB1_Second() As Double
        Get
            Return m_DB1_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_Second = value Then
                m_DB1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' AutoFillDB1Row being on is not enough for auto-fill. While KrishiCessPayableTotalRow is
    ''' Nothing, ReCalculate leaves this cell as entered, and the entered value flows into DB1_Total
    ''' and DB8_Third.
    ''' </summary>
    Public Property DB1_Third() As Double
        Get
            Return m_DB1_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_Third = value Then
                m_DB1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB1_Fourth() As Double
        Get
            Return m_DB1_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_Fourth = value Then
                m_DB1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB1_Fifth() As Double
        Get
            Return m_DB1_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_Fifth = value Then
                m_DB1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB1_Sixth() As Double
        Get
            Return m_DB1_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_Sixth = value Then
                m_DB1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Derived from the six DB1 cells. A value written from outside is replaced by the row sum,
    ''' with the same double notification described for DA1_Total.
    ''' </summary>
    Public Property DB1_Total() As Double
        Get
            Return m_DB1_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB1_Total = value Then
                m_DB1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
                ' This is the same event DA1_Total raises, with Me as sender and an empty
                ' EventArgs, so a handler cannot tell from its arguments which row changed. When
                ' ReCalculate changes this total, the event fires after the D and DA tables are
                ' complete but before the DB2 to DB7 totals and DB8.
                RaiseEvent CashPaymentRowChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    ''' <summary>
    ''' DB2 is an input row. Each DB2 cell is subtracted when DB1 is auto-filled and added into DB8.
    ''' DB2's row total also drives KKCessCenvatCreditChanged.
    ''' </summary>
    Public Property DB2_First() As Double
        Get
            Return m_DB2_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_First = value Then
                m_DB2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB2_Second() As Double
        Get
            Return m_DB2_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_Second = value Then
                m_DB2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB2_Third() As Double
        Get
            Return m_DB2_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_Third = value Then
                m_DB2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB2_Fourth() As Double
        Get
            Return m_DB2_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_Fourth = value Then
                m_DB2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB2_Fifth() As Double
        Get
            Return m_DB2_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_Fifth = value Then
                m_DB2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB2_Sixth() As Double
        Get
            Return m_DB2_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_Sixth = value Then
                m_DB2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt by ReCalculate from the six DB2 cells. A value written here from outside does not
    ''' survive the pass it starts.
    ''' </summary>
    Public Property DB2_Total() As Double
        Get
            Return m_DB2_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB2_Total = value Then
                m_DB2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB2_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
                ' Of the setters in this file, only this one raises KKCessCenvatCreditChanged. It
                ' comes after the pass when set from outside. When ReCalculate changes this total,
                ' it fires mid-pass, after DB1 and DB1_Total but before the DB3 to DB7 totals and
                ' the DB8 row are refreshed.
                RaiseEvent KKCessCenvatCreditChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    ''' <summary>
    ''' DB3 cells take part like the other input rows: they are subtracted for DB1 under auto-fill
    ''' and summed into DB8.
    ''' </summary>
    Public Property DB3_First() As Double
        Get
            Return m_DB3_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_First = value Then
                m_DB3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB3_Second() As Double
        Get
            Return m_DB3_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_Second = value Then
                m_DB3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB3_Third() As Double
        Get
            Return m_DB3_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_Third = value Then
                m_DB3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB3_Fourth() As Double
        Get
            Return m_DB3_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_Fourth = value Then
                m_DB3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB3_Fifth() As Double
        Get
            Return m_DB3_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_Fifth = value Then
                m_DB3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB3_Sixth() As Double
        Get
            Return m_DB3_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_Sixth = value Then
                m_DB3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt from the six DB3 cells and added into DB8_Total.
    ''' </summary>
    Public Property DB3_Total() As Double
        Get
            Return m_DB3_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB3_Total = value Then
                m_DB3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB3_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ReCalculate has no per-table entry point. A change here also re-derives the D1 and DA1 cells
    ''' from their payable rows as they stand, so those tables may move too if their payable rows
    ''' changed since the last pass.
    ''' </summary>
    Public Property DB4_First() As Double
        Get
            Return m_DB4_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_First = value Then
                m_DB4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB4_Second() As Double
        Get
            Return m_DB4_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_Second = value Then
                m_DB4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB4_Third() As Double
        Get
            Return m_DB4_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_Third = value Then
                m_DB4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB4_Fourth() As Double
        Get
            Return m_DB4_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_Fourth = value Then
                m_DB4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB4_Fifth() As Double
        Get
            Return m_DB4_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_Fifth = value Then
                m_DB4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB4_Sixth() As Double
        Get
            Return m_DB4_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_Sixth = value Then
                m_DB4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB4_Total() As Double
        Get
            Return m_DB4_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB4_Total = value Then
                m_DB4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB4_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The D, DA and DB blocks share no cells. An edit here changes only DB1 (under auto-fill),
    ''' DB5_Total and the DB8 cells; the other blocks come out the same unless their own inputs
    ''' changed.
    ''' </summary>
    Public Property DB5_First() As Double
        Get
            Return m_DB5_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_First = value Then
                m_DB5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB5_Second() As Double
        Get
            Return m_DB5_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_Second = value Then
                m_DB5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB5_Third() As Double
        Get
            Return m_DB5_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_Third = value Then
                m_DB5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB5_Fourth() As Double
        Get
            Return m_DB5_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_Fourth = value Then
                m_DB5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB5_Fifth() As Double
        Get
            Return m_DB5_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_Fifth = value Then
                m_DB5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB5_Sixth() As Double
        Get
            Return m_DB5_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_Sixth = value Then
                m_DB5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB5_Total() As Double
        Get
            Return m_DB5_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB5_Total = value Then
                m_DB5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB5_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' No setter here rounds values or rejects negatives. A negative entry lowers DB8_First and,
    ''' under auto-fill, raises DB1_First by the same amount.
    ''' </summary>
    Public Property DB6_First() As Double
        Get
            Return m_DB6_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_First = value Then
                m_DB6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB6_Second() As Double
        Get
            Return m_DB6_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_Second = value Then
                m_DB6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB6_Third() As Double
        Get
            Return m_DB6_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_Third = value Then
                m_DB6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB6_Fourth() As Double
        Get
            Return m_DB6_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_Fourth = value Then
                m_DB6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB6_Fifth() As Double
        Get
            Return m_DB6_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_Fifth = value Then
                m_DB6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB6_Sixth() As Double
        Get
            Return m_DB6_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_Sixth = value Then
                m_DB6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB6_Total() As Double
        Get
            Return m_DB6_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB6_Total = value Then
                m_DB6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB6_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' DB7 is the last row that ReCalculate subtracts for DB1 and the last addend of the DB8 sums.
    ''' </summary>
    Public Property DB7_First() As Double
        Get
            Return m_DB7_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_First = value Then
                m_DB7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB7_Second() As Double
        Get
            Return m_DB7_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_Second = value Then
                m_DB7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB7_Third() As Double
        Get
            Return m_DB7_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_Third = value Then
                m_DB7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB7_Fourth() As Double
        Get
            Return m_DB7_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_Fourth = value Then
                m_DB7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB7_Fifth() As Double
        Get
            Return m_DB7_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_Fifth = value Then
                m_DB7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB7_Sixth() As Double
        Get
            Return m_DB7_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_Sixth = value Then
                m_DB7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt from the six DB7 cells on every pass, then added into DB8_Total.
    ''' </summary>
    Public Property DB7_Total() As Double
        Get
            Return m_DB7_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB7_Total = value Then
                m_DB7_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB7_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' DB8 is the column-total row. ReCalculate sets DB8_First to the sum of the first cells of DB1
    ''' to DB7, so an outside value is replaced at once.
    ''' </summary>
    Public Property DB8_First() As Double
        Get
            Return m_DB8_First
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_First = value Then
                m_DB8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' With auto-fill on, a finished pass leaves this equal to the payable SecondColumn up to
    ''' Double rounding, since DB1_Second takes up whatever DB2 to DB7 do not cover.
    ''' </summary>
    Public Property DB8_Second() As Double
        Get
            Return m_DB8_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_Second = value Then
                m_DB8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB8_Third() As Double
        Get
            Return m_DB8_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_Third = value Then
                m_DB8_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB8_Fourth() As Double
        Get
            Return m_DB8_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_Fourth = value Then
                m_DB8_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB8_Fifth() As Double
        Get
            Return m_DB8_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_Fifth = value Then
                m_DB8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DB8_Sixth() As Double
        Get
            Return m_DB8_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_Sixth = value Then
                m_DB8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the sum of the DB1 to DB7 row totals, computed last in the pass, so every addend is
    ''' current when it is read.
    ''' </summary>
    Public Property DB8_Total() As Double
        Get
            Return m_DB8_Total
        End Get
        Set(ByVal value As Double)
            If Not m_DB8_Total = value Then
                m_DB8_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB8_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Recomputes the derived cells of the three tables: row 1 of each (D1, DA1, DB1) from its payable
    ''' total row while auto-fill is on, then the row totals, then the column totals in D8, DA6 and DB8.
    ''' Calls made while a recalculation is running return at once.
    ''' </summary>
    Public Sub ReCalculate()
        ' A call made while a pass is running returns here, for example from a handler of an event
        ' raised mid-pass. What that handler changed is picked up only if the running pass reads
        ' the cell afterwards; otherwise it waits for the next pass.
        If IsBusyInCalculating Then Exit Sub
        ' Every setter checks this flag before calling ReCalculate. That check is what keeps the
        ' many property assignments below from starting nested passes.
        IsBusyInCalculating = True
        Try
            ' Service tax: D1 takes what D2 to D7 leave of the payable amount.
            If AutoFillD1Row AndAlso ServiceTaxPayableTotalRow IsNot Nothing Then
                ' Copy is evaluated once for the With block, and all six columns are read from the
                ' object it returns. When auto-fill is off or the row is Nothing, the D1 cells
                ' keep their current values.
                With ServiceTaxPayableTotalRow.Copy
                    ' Example: payable FirstColumn 1000, D2_First 200, D4_First 50 and the other
                    ' first cells 0 give D1_First 750. D8_First later comes to 1000.
                    Me.D1_First = .FirstColumn - (Me.D2_First + Me.D3_First + Me.D4_First + Me.D5_First + Me.D6_First + Me.D7_First)
                    Me.D1_Second = .SecondColumn - (Me.D2_Second + Me.D3_Second + Me.D4_Second + Me.D5_Second + Me.D6_Second + Me.D7_Second)
                    Me.D1_Third = .ThirdColumn - (Me.D2_Third + Me.D3_Third + Me.D4_Third + Me.D5_Third + Me.D6_Third + Me.D7_Third)
                    Me.D1_Fourth = .FourthColumn - (Me.D2_Fourth + Me.D3_Fourth + Me.D4_Fourth + Me.D5_Fourth + Me.D6_Fourth + Me.D7_Fourth)
                    Me.D1_Fifth = .FifthColumn - (Me.D2_Fifth + Me.D3_Fifth + Me.D4_Fifth + Me.D5_Fifth + Me.D6_Fifth + Me.D7_Fifth)
                    Me.D1_Sixth = .SixthColumn - (Me.D2_Sixth + Me.D3_Sixth + Me.D4_Sixth + Me.D5_Sixth + Me.D6_Sixth + Me.D7_Sixth)
                End With
            End If
            ' Row totals are taken after the D1 cells are filled, so D1_Total includes this pass's
            ' values. Computing them first would leave D1_Total one pass behind.
            Me.D1_Total = Me.D1_First + Me.D1_Second + Me.D1_Third + Me.D1_Fourth + Me.D1_Fifth + Me.D1_Sixth
            Me.D2_Total = Me.D2_First + Me.D2_Second + Me.D2_Third + Me.D2_Fourth + Me.D2_Fifth + Me.D2_Sixth
            Me.D3_Total = Me.D3_First + Me.D3_Second + Me.D3_Third + Me.D3_Fourth + Me.D3_Fifth + Me.D3_Sixth
            Me.D4_Total = Me.D4_First + Me.D4_Second + Me.D4_Third + Me.D4_Fourth + Me.D4_Fifth + Me.D4_Sixth
            Me.D5_Total = Me.D5_First + Me.D5_Second + Me.D5_Third + Me.D5_Fourth + Me.D5_Fifth + Me.D5_Sixth
            Me.D6_Total = Me.D6_First + Me.D6_Second + Me.D6_Third + Me.D6_Fourth + Me.D6_Fifth + Me.D6_Sixth
            Me.D7_Total = Me.D7_First + Me.D7_Second + Me.D7_Third + Me.D7_Fourth + Me.D7_Fifth + Me.D7_Sixth
            ' Column sums read the cells, not the row totals. Under auto-fill this makes D8_First
            ' equal the payable FirstColumn.
            Me.D8_First = Me.D1_First + Me.D2_First + Me.D3_First + Me.D4_First + Me.D5_First + Me.D6_First + Me.D7_First
            Me.D8_Second = Me.D1_Second + Me.D2_Second + Me.D3_Second + Me.D4_Second + Me.D5_Second + Me.D6_Second + Me.D7_Second
            Me.D8_Third = Me.D1_Third + Me.D2_Third + Me.D3_Third + Me.D4_Third + Me.D5_Third + Me.D6_Third + Me.D7_Third
            Me.D8_Fourth = Me.D1_Fourth + Me.D2_Fourth + Me.D3_Fourth + Me.D4_Fourth + Me.D5_Fourth + Me.D6_Fourth + Me.D7_Fourth
            Me.D8_Fifth = Me.D1_Fifth + Me.D2_Fifth + Me.D3_Fifth + Me.D4_Fifth + Me.D5_Fifth + Me.D6_Fifth + Me.D7_Fifth
            Me.D8_Sixth = Me.D1_Sixth + Me.D2_Sixth + Me.D3_Sixth + Me.D4_Sixth + Me.D5_Sixth + Me.D6_Sixth + Me.D7_Sixth
            ' Every row total is refreshed by this point, so this agrees with the sum of the D8
            ' cells up to Double rounding.
            Me.D8_Total = Me.D1_Total + Me.D2_Total + Me.D3_Total + Me.D4_Total + Me.D5_Total + Me.D6_Total + Me.D7_Total

            ' Swachh Bharat cess: DA1 takes what DA2 to DA5 (with DA4.1) leave of the payable amount.
            If AutoFillDA1Row AndAlso SBCessPayableTotalRow IsNot Nothing Then
                With SBCessPayableTotalRow.Copy
                    ' Example: payable FirstColumn 300 with DA2_First 100 and DA4_1_First 40 gives
                    ' DA1_First 160. DA6_First then comes to 300.
                    Me.DA1_First = .FirstColumn - (Me.DA2_First + Me.DA3_First + Me.DA4_First + Me.DA4_1_First + Me.DA5_First)
                    Me.DA1_Second = .SecondColumn - (Me.DA2_Second + Me.DA3_Second + Me.DA4_Second + Me.DA4_1_Second + Me.DA5_Second)
                    Me.DA1_Third = .ThirdColumn - (Me.DA2_Third + Me.DA3_Third + Me.DA4_Third + Me.DA4_1_Third + Me.DA5_Third)
                    Me.DA1_Fourth = .FourthColumn - (Me.DA2_Fourth + Me.DA3_Fourth + Me.DA4_Fourth + Me.DA4_1_Fourth + Me.DA5_Fourth)
                    Me.DA1_Fifth = .FifthColumn - (Me.DA2_Fifth + Me.DA3_Fifth + Me.DA4_Fifth + Me.DA4_1_Fifth + Me.DA5_Fifth)
                    Me.DA1_Sixth = .SixthColumn - (Me.DA2_Sixth + Me.DA3_Sixth + Me.DA4_Sixth + Me.DA4_1_Sixth + Me.DA5_Sixth)
                End With
            End If
            ' If this value changes, the setter raises CashPaymentRowChanged here, while the pass
            ' is still running and before the DA2 to DA5 totals are refreshed.
            Me.DA1_Total = Me.DA1_First + Me.DA1_Second + Me.DA1_Third + Me.DA1_Fourth + Me.DA1_Fifth + Me.DA1_Sixth
            Me.DA2_Total = Me.DA2_First + Me.DA2_Second + Me.DA2_Third + Me.DA2_Fourth + Me.DA2_Fifth + Me.DA2_Sixth
            Me.DA3_Total = Me.DA3_First + Me.DA3_Second + Me.DA3_Third + Me.DA3_Fourth + Me.DA3_Fifth + Me.DA3_Sixth
            Me.DA4_Total = Me.DA4_First + Me.DA4_Second + Me.DA4_Third + Me.DA4_Fourth + Me.DA4_Fifth + Me.DA4_Sixth
            Me.DA4_1_Total = Me.DA4_1_First + Me.DA4_1_Second + Me.DA4_1_Third + Me.DA4_1_Fourth + Me.DA4_1_Fifth + Me.DA4_1_Sixth
            Me.DA5_Total = Me.DA5_First + Me.DA5_Second + Me.DA5_Third + Me.DA5_Fourth + Me.DA5_Fifth + Me.DA5_Sixth
            ' DA4_1 is added as an addend of its own next to DA4. The DA sums have six addends,
            ' where the D and DB sums have seven.
            Me.DA6_First = Me.DA1_First + Me.DA2_First + Me.DA3_First + Me.DA4_First + Me.DA4_1_First + Me.DA5_First
            Me.DA6_Second = Me.DA1_Second + Me.DA2_Second + Me.DA3_Second + Me.DA4_Second + Me.DA4_1_Second + Me.DA5_Second
            Me.DA6_Third = Me.DA1_Third + Me.DA2_Third + Me.DA3_Third + Me.DA4_Third + Me.DA4_1_Third + Me.DA5_Third
            Me.DA6_Fourth = Me.DA1_Fourth + Me.DA2_Fourth + Me.DA3_Fourth + Me.DA4_Fourth + Me.DA4_1_Fourth + Me.DA5_Fourth
            Me.DA6_Fifth = Me.DA1_Fifth + Me.DA2_Fifth + Me.DA3_Fifth + Me.DA4_Fifth + Me.DA4_1_Fifth + Me.DA5_Fifth
            Me.DA6_Sixth = Me.DA1_Sixth + Me.DA2_Sixth + Me.DA3_Sixth + Me.DA4_Sixth + Me.DA4_1_Sixth + Me.DA5_Sixth
            ' This includes DA4_1_Total, matching the DA6 cell sums.
            Me.DA6_Total = Me.DA1_Total + Me.DA2_Total + Me.DA3_Total + Me.DA4_Total + Me.DA4_1_Total + Me.DA5_Total

            ' Krishi Kalyan cess: DB1 takes what DB2 to DB7 leave of the payable amount.
            If AutoFillDB1Row AndAlso KrishiCessPayableTotalRow IsNot Nothing Then
                With KrishiCessPayableTotalRow.Copy
                    ' Example: payable FirstColumn 80 with DB3_First 20 and DB7_First 5 gives
                    ' DB1_First 55.
                    Me.DB1_First = .FirstColumn - (Me.DB2_First + Me.DB3_First + Me.DB4_First + Me.DB5_First + Me.DB6_First + Me.DB7_First)
                    Me.DB1_Second = .SecondColumn - (Me.DB2_Second + Me.DB3_Second + Me.DB4_Second + Me.DB5_Second + Me.DB6_Second + Me.DB7_Second)
                    Me.DB1_Third = .ThirdColumn - (Me.DB2_Third + Me.DB3_Third + Me.DB4_Third + Me.DB5_Third + Me.DB6_Third + Me.DB7_Third)
                    Me.DB1_Fourth = .FourthColumn - (Me.DB2_Fourth + Me.DB3_Fourth + Me.DB4_Fourth + Me.DB5_Fourth + Me.DB6_Fourth + Me.DB7_Fourth)
                    Me.DB1_Fifth = .FifthColumn - (Me.DB2_Fifth + Me.DB3_Fifth + Me.DB4_Fifth + Me.DB5_Fifth + Me.DB6_Fifth + Me.DB7_Fifth)
                    Me.DB1_Sixth = .SixthColumn - (Me.DB2_Sixth + Me.DB3_Sixth + Me.DB4_Sixth + Me.DB5_Sixth + Me.DB6_Sixth + Me.DB7_Sixth)
                End With
            End If
            ' A change here raises CashPaymentRowChanged mid-pass, after the D and DA tables are
            ' final.
            Me.DB1_Total = Me.DB1_First + Me.DB1_Second + Me.DB1_Third + Me.DB1_Fourth + Me.DB1_Fifth + Me.DB1_Sixth
            ' A change here raises KKCessCenvatCreditChanged before DB3_Total and the DB8 row are
            ' recomputed.
            Me.DB2_Total = Me.DB2_First + Me.DB2_Second + Me.DB2_Third + Me.DB2_Fourth + Me.DB2_Fifth + Me.DB2_Sixth
            Me.DB3_Total = Me.DB3_First + Me.DB3_Second + Me.DB3_Third + Me.DB3_Fourth + Me.DB3_Fifth + Me.DB3_Sixth
            Me.DB4_Total = Me.DB4_First + Me.DB4_Second + Me.DB4_Third + Me.DB4_Fourth + Me.DB4_Fifth + Me.DB4_Sixth
            Me.DB5_Total = Me.DB5_First + Me.DB5_Second + Me.DB5_Third + Me.DB5_Fourth + Me.DB5_Fifth + Me.DB5_Sixth
            Me.DB6_Total = Me.DB6_First + Me.DB6_Second + Me.DB6_Third + Me.DB6_Fourth + Me.DB6_Fifth + Me.DB6_Sixth
            Me.DB7_Total = Me.DB7_First + Me.DB7_Second + Me.DB7_Third + Me.DB7_Fourth + Me.DB7_Fifth + Me.DB7_Sixth
            Me.DB8_First = Me.DB1_First + Me.DB2_First + Me.DB3_First + Me.DB4_First + Me.DB5_First + Me.DB6_First + Me.DB7_First
            Me.DB8_Second = Me.DB1_Second + Me.DB2_Second + Me.DB3_Second + Me.DB4_Second + Me.DB5_Second + Me.DB6_Second + Me.DB7_Second
            Me.DB8_Third = Me.DB1_Third + Me.DB2_Third + Me.DB3_Third + Me.DB4_Third + Me.DB5_Third + Me.DB6_Third + Me.DB7_Third
            Me.DB8_Fourth = Me.DB1_Fourth + Me.DB2_Fourth + Me.DB3_Fourth + Me.DB4_Fourth + Me.DB5_Fourth + Me.DB6_Fourth + Me.DB7_Fourth
            Me.DB8_Fifth = Me.DB1_Fifth + Me.DB2_Fifth + Me.DB3_Fifth + Me.DB4_Fifth + Me.DB5_Fifth + Me.DB6_Fifth + Me.DB7_Fifth
            Me.DB8_Sixth = Me.DB1_Sixth + Me.DB2_Sixth + Me.DB3_Sixth + Me.DB4_Sixth + Me.DB5_Sixth + Me.DB6_Sixth + Me.DB7_Sixth
            ' This is the last assignment of a pass. Only after it does every derived cell of all
            ' three tables reflect the same inputs.
            Me.DB8_Total = Me.DB1_Total + Me.DB2_Total + Me.DB3_Total + Me.DB4_Total + Me.DB5_Total + Me.DB6_Total + Me.DB7_Total
        Catch ex As Exception
            ' The error is shown and not rethrown. Cells assigned before the failure keep their
            ' new values and later ones stay old, so the tables can be partly updated until a
            ' later pass succeeds.
            MsgBox(ex.Message)
        Finally
            ' The flag is cleared even after an exception. Without this, every setter and every
            ' later call would skip recalculation for good.
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' Every real change to a cell setter in this file sets the flag, including changes made by
    ''' ReCalculate. Assigning False is the only way shown to clear it, and the setter raises no
    ''' notification.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            m_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' Plain get and set with no notification. InitNew creates a list only when this is Nothing, so
    ''' assigning Nothing here and then calling InitNew yields a fresh, empty list.
    ''' </summary>
    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Bound controls are not told when the list is replaced through this setter, since no
    ''' PropertyChanged is raised. As with ErrorMessages, InitNew leaves an existing list and its
    ''' collected messages in place.
    ''' </summary>
    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

End Class
