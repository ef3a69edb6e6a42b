Imports System.ComponentModel

''' <summary>
''' Part I 1 and I 2 answers and amounts, the flags that enable the follow-up questions, and the
''' V4/V5 builders of the CENVAT answers that clsReturn's generators call.
''' </summary>
Partial Public Class clsPartI12
    Implements INotifyPropertyChanged

    Public Const PleaseSelect As String = "Please select"
    Public Const Yes As String = "Yes"
    Public Const No As String = "No"

    ''' <summary>
    ''' Dirty flag. Every setter in this file sets it to True, but only after its early return for
    ''' an unchanged value, so assigning the current value again does not mark the object as
    ''' changed. SchemaVersion is the one setter here that leaves it untouched.
    ''' </summary>
    Private m_Changed As Boolean
    ''' <summary>
    ''' While True, the amount setters still store the value, set m_Changed and raise
    ''' PropertyChanged, but they skip ReCalculate. This means amounts written while a recalculation
    ''' is under way do not each start another recalculation.
    ''' </summary>
    Private IsBusyInCalculating As Boolean
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Private m_WarningMessages As BindingList(Of clsValidateInfo)

    ''' <summary>
    ''' These answers are held as the same strings the combos show. They are compared only with Yes
    ''' and No, and they become V4/V5 enum values only when the builders at the end of the class
    ''' run.
    ''' </summary>
    Private m_ExcemptedOrNonTaxableItem As String
    Private m_ExcemptedExcisableGoodsItem As String
    Private m_MaintainingSepAccItem As String
    Private m_PayingAmntEqualTo6PercItem As String
    Private m_PayingAmntEqualToCenvatItem As String
    Private m_CenvatMainainSepAccItem As String
    ''' <summary>
    ''' I1_1 to I1_3_1 hold the Yes/No answers of the SIX-to-NINE layout. Their setters share their
    ''' notifications through UpdateI3_1_ListStateChange rather than raising each enabled flag
    ''' themselves.
    ''' </summary>
    Private m_I1_1 As String
    Private m_I1_2 As String
    Private m_I1_3 As String
    Private m_I1_3_1 As String
    ''' <summary>
    ''' These are single amounts with no period split. Like every amount below, their setters run
    ''' ReCalculate unless IsBusyInCalculating is True.
    ''' </summary>
    Private m_I1_4 As Double
    Private m_I1_5 As Double
    Private m_I1_6 As Double
    Private m_I1_7 As Double
    Private m_I1_8 As Double
    Private m_I1_9 As Double
    Private m_I1_10 As Double
    ''' <summary>
    ''' Each question from I 1.11 on carries six period amounts, First to Sixth. The row builders
    ''' send all six for a monthly return and only First and Second for any other period, so Third
    ''' to Sixth then never reach the XML. Example: in a non-monthly return, I2_1_First = 500 and
    ''' I2_1_Second = 700 give an AprOct row of 500 and a JulJan row of 700.
    ''' </summary>
    Private m_I1_11_First, m_I1_11_Second, m_I1_11_Third, m_I1_11_Fourth, m_I1_11_Fifth, m_I1_11_Sixth As Double
    Private m_I1_11_1_First, m_I1_11_1_Second, m_I1_11_1_Third, m_I1_11_1_Fourth, m_I1_11_1_Fifth, m_I1_11_1_Sixth As Double
    Private m_I1_11_2_First, m_I1_11_2_Second, m_I1_11_2_Third, m_I1_11_2_Fourth, m_I1_11_2_Fifth, m_I1_11_2_Sixth As Double
    Private m_I1_11_3_First, m_I1_11_3_Second, m_I1_11_3_Third, m_I1_11_3_Fourth, m_I1_11_3_Fifth, m_I1_11_3_Sixth As Double
    Private m_I1_11_4_First, m_I1_11_4_Second, m_I1_11_4_Third, m_I1_11_4_Fourth, m_I1_11_4_Fifth, m_I1_11_4_Sixth As Double
    Private m_I1_11_5_First, m_I1_11_5_Second, m_I1_11_5_Third, m_I1_11_5_Fourth, m_I1_11_5_Fifth, m_I1_11_5_Sixth As Double
    Private m_I1_12_First, m_I1_12_Second, m_I1_12_Third, m_I1_12_Fourth, m_I1_12_Fifth, m_I1_12_Sixth As Double
    ''' <summary>
    ''' I2_1 to I2_5 feed the rule 6(3A) builders. V5_getAmountPayableUnderRule6_3A reads all six
    ''' periods of each of the five. V4_getAmountPayableUnderRule6_3A reads only I2_1 and I2_2
    ''' directly.
    ''' </summary>
    Private m_I2_1_First, m_I2_1_Second, m_I2_1_Third, m_I2_1_Fourth, m_I2_1_Fifth, m_I2_1_Sixth As Double
    Private m_I2_2_First, m_I2_2_Second, m_I2_2_Third, m_I2_2_Fourth, m_I2_2_Fifth, m_I2_2_Sixth As Double
    Private m_I2_3_First, m_I2_3_Second, m_I2_3_Third, m_I2_3_Fourth, m_I2_3_Fifth, m_I2_3_Sixth As Double
    Private m_I2_4_First, m_I2_4_Second, m_I2_4_Third, m_I2_4_Fourth, m_I2_4_Fifth, m_I2_4_Sixth As Double
    Private m_I2_5_First, m_I2_5_Second, m_I2_5_Third, m_I2_5_Fourth, m_I2_5_Fifth, m_I2_5_Sixth As Double

    ''' <summary>
    ''' Raised before I 1.3.1 turns to Yes, because that clears I 1.4 to I 1.12. A handler sets
    ''' Confirmed to False to keep the old answer; with no handler the change goes ahead.
    ''' </summary>
    Public Event ConfirmChange_I3_1_Yes As ConfirmChange_I3_1_YesEventHandler

    ''' <summary>
    ''' These are the choice lists bound to the schema-FIVE answer combos. The enabled flags and the
    ''' builders test only for the exact strings Yes and No, so any list offering other spellings
    ''' would leave the follow-up questions disabled and send No.
    ''' </summary>
    Public Property ExcemptedOrNonTaxableList As BindingList(Of String)
    Public Property ExcemptedExcisableGoodsList As BindingList(Of String)
    Public Property MaintainingSepAccList As BindingList(Of String)
    Public Property PayingAmntEqualTo6PercList As BindingList(Of String)
    Public Property PayingAmntEqualToCenvatList As BindingList(Of String)
    Public Property CenvatMainainSepAccList As BindingList(Of String)
    ''' <summary>
    ''' These are the choice lists for the SIX-to-NINE answers. The I1_3_1 setter only raises
    ''' ConfirmChange_I3_1_Yes when the chosen text equals Yes exactly, so the confirmation depends
    ''' on the list offering that string.
    ''' </summary>
    Public Property I1_1List As BindingList(Of String)
    Public Property I1_2List As BindingList(Of String)
    Public Property I1_3List As BindingList(Of String)
    Public Property I1_3_1List As BindingList(Of String)

    ''' <summary>
    ''' Changing the schema version only notifies bound controls. It does not set m_Changed, so
    ''' switching versions alone does not mark the answers as edited. Assigning the version already
    ''' held exits before the event.
    ''' </summary>
    Friend Property SchemaVersion() As enmSchemaVersions
        Get
            Return m_SchemaVersion
        End Get
        Set(ByVal value As enmSchemaVersions)
            If m_SchemaVersion = value Then Exit Property
            m_SchemaVersion = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SchemaVersion"))
        End Set
    End Property

    ''' <summary>
    ''' Schemas up to FIVE: I 1.1, providing any exempted or non-taxable service.
    ''' </summary>
    Public Property ExcemptedOrNonTaxableItem() As String
        Get
            Return m_ExcemptedOrNonTaxableItem
        End Get
        Set(ByVal value As String)
            ' Assigning the answer already held returns here, before m_Changed is set and before
            ' any of the five notifications fire.
            If (m_ExcemptedOrNonTaxableItem = value) Then Return
            m_ExcemptedOrNonTaxableItem = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptedOrNonTaxableItem"))
            ' MaintainingSepAccListEnabled reads this answer directly, and the three rule 6(3)
            ' flags read it through MaintainingSepAccListEnabled. All four are re-announced so
            ' bound controls re-read them. Example: I 1.2 is No and this changes from No to Yes,
            ' so all four flags are re-evaluated and the I 1.3 combo becomes enabled.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("MaintainingSepAccListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualTo6PercListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualToCenvatListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("CenvatMainainSepAccListEnabled"))
        End Set
    End Property

    ''' <summary>
    ''' Schemas up to FIVE: I 1.2, manufacturing any exempted excisable goods.
    ''' </summary>
    Public Property ExcemptedExcisableGoodsItem() As String
        Get
            Return m_ExcemptedExcisableGoodsItem
        End Get
        Set(ByVal value As String)
            If (m_ExcemptedExcisableGoodsItem = value) Then Return
            m_ExcemptedExcisableGoodsItem = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptedExcisableGoodsItem"))
            ' The same four notifications as for I 1.1 are needed, because
            ' MaintainingSepAccListEnabled ORs both answers. With I 1.1 at No, moving this from
            ' Yes to No turns every flag False.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("MaintainingSepAccListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualTo6PercListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualToCenvatListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("CenvatMainainSepAccListEnabled"))
        End Set
    End Property

    ''' <summary>
    ''' Schemas up to FIVE: I 1.3, maintaining separate accounts [rule 6(2)].
    ''' </summary>
    Public Property MaintainingSepAccItem() As String
        Get
            Return m_MaintainingSepAccItem
        End Get
        Set(ByVal value As String)
            If (m_MaintainingSepAccItem = value) Then Return
            m_MaintainingSepAccItem = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("MaintainingSepAccItem"))
            ' MaintainingSepAccListEnabled does not read this answer, so only the three rule 6(3)
            ' flags are re-announced. Example: with I 1.1 Yes, changing this from PleaseSelect to
            ' No enables all three; changing it on to Yes disables them again.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualTo6PercListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualToCenvatListEnabled"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("CenvatMainainSepAccListEnabled"))
        End Set
    End Property

    ''' <summary>
    ''' I 1.4.1, paying an amount equal to 6% of the exempted value [rule 6(3)(i)].
    ''' </summary>
    Public Property PayingAmntEqualTo6PercItem() As String
        Get
            Return m_PayingAmntEqualTo6PercItem
        End Get
        Set(ByVal value As String)
            If (m_PayingAmntEqualTo6PercItem = value) Then Return
            m_PayingAmntEqualTo6PercItem = value
            m_Changed = True
            ' No enabled flag reads this answer, so only its own change is announced. The same
            ' holds for the two rule 6(3) answers that follow.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualTo6PercItem"))
        End Set
    End Property

    ''' <summary>
    ''' I 1.4.2, paying the CENVAT credit attributable to exempted goods and services [rule 6(3)(ii)].
    ''' </summary>
    Public Property PayingAmntEqualToCenvatItem() As String
        Get
            Return m_PayingAmntEqualToCenvatItem
        End Get
        Set(ByVal value As String)
            If (m_PayingAmntEqualToCenvatItem = value) Then Return
            m_PayingAmntEqualToCenvatItem = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PayingAmntEqualToCenvatItem"))
        End Set
    End Property

    ''' <summary>
    ''' I 1.4.3, separate accounts for input goods only [rule 6(3)(iii)].
    ''' </summary>
    Public Property CenvatMainainSepAccItem() As String
        Get
            Return m_CenvatMainainSepAccItem
        End Get
        Set(ByVal value As String)
            If (m_CenvatMainainSepAccItem = value) Then Return
            m_CenvatMainainSepAccItem = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("CenvatMainainSepAccItem"))
        End Set
    End Property

    ''' <summary>
    ''' I 1.3 is asked only when I 1.1 or I 1.2 is Yes.
    ''' </summary>
    Public ReadOnly Property MaintainingSepAccListEnabled() As Boolean
        Get
            ' Trace: I 1.1 = No and I 1.2 = Yes gives True, while both left at PleaseSelect gives
            ' False. The three rule 6(3) flags and both Mntng_Sep_Recpt_Cnsmptn_Acct builders
            ' depend on this result.
            Return (m_ExcemptedOrNonTaxableItem = Yes OrElse m_ExcemptedExcisableGoodsItem = Yes)
        End Get
    End Property

    ''' <summary>
    ''' The rule 6(3) options are asked only when no separate accounts are kept (I 1.3 is No).
    ''' </summary>
    Public ReadOnly Property PayingAmntEqualTo6PercListEnabled() As Boolean
        Get
            ' This goes through MaintainingSepAccListEnabled, so an I 1.3 answer of No left over
            ' from when I 1.1 or I 1.2 was Yes stops counting once neither is Yes. Example: I 1.1
            ' Yes with I 1.3 No gives True; if I 1.1 then becomes No while I 1.2 is No, it gives
            ' False even though I 1.3 still holds No.
            Return (MaintainingSepAccListEnabled AndAlso m_MaintainingSepAccItem = No)
        End Get
    End Property

    ''' <summary>
    ''' The rule 6(3) options are asked only when no separate accounts are kept (I 1.3 is No).
    ''' </summary>
    Public ReadOnly Property PayingAmntEqualToCenvatListEnabled() As Boolean
        Get
            ' This is the same expression as PayingAmntEqualTo6PercListEnabled, so the two flags
            ' always hold the same value.
            Return (MaintainingSepAccListEnabled AndAlso m_MaintainingSepAccItem = No)
        End Get
    End Property

    ''' <summary>
    ''' The rule 6(3) options are asked only when no separate accounts are kept (I 1.3 is No).
    ''' </summary>
    Public ReadOnly Property CenvatMainainSepAccListEnabled() As Boolean
        Get
            ' This is the same expression again, so all three rule 6(3) flags are enabled and
            ' disabled together.
            Return (MaintainingSepAccListEnabled AndAlso m_MaintainingSepAccItem = No)
        End Get
    End Property

    ''' <summary>
    ''' Schemas SIX to NINE: I 1.1, providing any exempted or non-taxable service ('Y'/'N').
    ''' </summary>
    Public Property I1_1() As String
        Get
            Return m_I1_1
        End Get
        Set(ByVal value As String)
            ' An unchanged answer returns before m_Changed and before any notification, so
            ' re-selecting the current item in a combo does nothing.
            If (m_I1_1 = value) Then Return
            m_I1_1 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_1"))
            ' I1_3ListEnabled reads this answer, and I1_3_1ListEnabled and I1_3_1_IsYes are built
            ' on it, so the whole chain is re-announced.
            UpdateI3_1_ListStateChange()
        End Set
    End Property

    ''' <summary>
    ''' Schemas SIX to NINE: I 1.2, manufacturing any exempted excisable goods ('Y'/'N').
    ''' </summary>
    Public Property I1_2() As String
        Get
            Return m_I1_2
        End Get
        Set(ByVal value As String)
            If (m_I1_2 = value) Then Return
            m_I1_2 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_2"))
            ' I1_3ListEnabled ORs I 1.1 and I 1.2, so this answer can switch the chain as well.
            ' Example: with I 1.1 No, changing this to Yes enables I 1.3.
            UpdateI3_1_ListStateChange()
        End Set
    End Property

    ''' <summary>
    ''' I 1.3, exclusively engaged in exempted services or goods [rule 6(2)]; asked when I 1.1 or I 1.2 is Yes.
    ''' </summary>
    Public Property I1_3() As String
        Get
            Return m_I1_3
        End Get
        Set(ByVal value As String)
            If (m_I1_3 = value) Then Return
            m_I1_3 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_3"))
            ' Changing I 1.3 from No to Yes makes I1_3_1ListEnabled False, and I1_3_1_IsYes with
            ' it, while m_I1_3_1 keeps its stored answer. Turning I 1.3 back to No brings that
            ' stored answer into effect again without a new confirmation.
            UpdateI3_1_ListStateChange()
        End Set
    End Property

    ''' <summary>
    ''' I 1.3.1, paying 2% / 7% / 6% of the exempted value under rule 6(3)(i); asked when I 1.3 is No.
    ''' Turning it to Yes clears I 1.4 to I 1.12, so ConfirmChange_I3_1_Yes is raised first and a
    ''' refusal keeps the old answer.
    ''' </summary>
    Public Property I1_3_1() As String
        Get
            Return m_I1_3_1
        End Get
        Set(ByVal value As String)
            ' An unchanged answer returns before the confirmation, so choosing Yes while it is
            ' already Yes asks nothing.
            If (m_I1_3_1 = value) Then Return
            ' Only a change to Yes is confirmed. Moving from Yes to No or PleaseSelect goes
            ' straight through and clears nothing.
            If value = Yes Then
                ' The handler receives this variable and vetoes by setting it to False. For that
                ' False to reach this variable, the delegate's Confirmed parameter must be ByRef.
                Dim Confirmed As Boolean = True
                RaiseEvent ConfirmChange_I3_1_Yes(Me, Confirmed)
                If Not Confirmed Then
                    ' Tells a bound combo to show the kept answer again.
                    RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_3_1"))
                    Return
                End If
            End If
            ' The new answer is stored and announced before the reset below. As a result,
            ' PropertyChanged handlers for the cleared amounts already see I 1.3.1 as Yes.
            m_I1_3_1 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_3_1"))
            If value = Yes Then
                ' The reset goes through the public setters, not the fields. Each amount that is
                ' not already 0 raises its own PropertyChanged, sets m_Changed and, unless
                ' IsBusyInCalculating is True, runs ReCalculate, so up to 28 recalculations can
                ' follow one change. The amounts reset are I1_4, I1_5, I1_7, I1_8 and the six
                ' periods each of I1_11, I1_11_1, I1_11_2 and I1_12.
                I1_4 = 0 : I1_5 = 0 : I1_7 = 0 : I1_8 = 0
                I1_11_First = 0 : I1_11_Second = 0 : I1_11_Third = 0 : I1_11_Fourth = 0 : I1_11_Fifth = 0 : I1_11_Sixth = 0
                I1_11_1_First = 0 : I1_11_1_Second = 0 : I1_11_1_Third = 0 : I1_11_1_Fourth = 0 : I1_11_1_Fifth = 0 : I1_11_1_Sixth = 0
                I1_11_2_First = 0 : I1_11_2_Second = 0 : I1_11_2_Third = 0 : I1_11_2_Fourth = 0 : I1_11_2_Fifth = 0 : I1_11_2_Sixth = 0
                I1_12_First = 0 : I1_12_Second = 0 : I1_12_Third = 0 : I1_12_Fourth = 0 : I1_12_Fifth = 0 : I1_12_Sixth = 0
            End If
            ' This is called last, after the reset, so I1_3_1_IsYes turns True for bound controls
            ' only once the amounts it locks already read 0.
            UpdateI3_1_ListStateChange()
        End Set
    End Property

    ''' <summary>
    ''' I 1.3 is asked only when I 1.1 or I 1.2 is Yes.
    ''' </summary>
    Public ReadOnly Property I1_3ListEnabled() As Boolean
        Get
            ' Example: I 1.1 Yes with I 1.2 at PleaseSelect gives True; both at No gives False.
            Return (m_I1_1 = Yes OrElse m_I1_2 = Yes)
        End Get
    End Property

    ''' <summary>
    ''' I 1.3.1 is asked only when I 1.3 is No.
    ''' </summary>
    Public ReadOnly Property I1_3_1ListEnabled() As Boolean
        Get
            ' This chains through I1_3ListEnabled, so an I 1.3 answer of No stops enabling I 1.3.1
            ' as soon as neither I 1.1 nor I 1.2 is Yes.
            Return (I1_3ListEnabled AndAlso m_I1_3 = No)
        End Get
    End Property

    ''' <summary>
    ''' True while I 1.3.1 is answered Yes; the screen then locks I 1.4 to I 1.12.
    ''' </summary>
    Public ReadOnly Property I1_3_1_IsYes() As Boolean
        Get
            ' This needs the whole chain: I 1.1 or I 1.2 Yes, I 1.3 No and I 1.3.1 Yes. A Yes
            ' still stored in m_I1_3_1 therefore reads False here whenever an earlier answer
            ' disables the question, and the amounts zeroed by the reset stay 0.
            Return (I1_3_1ListEnabled AndAlso m_I1_3_1 = Yes)
        End Get
    End Property

    ''' <summary>
    ''' Tells bound controls that the enabled state of I 1.3 and I 1.3.1 may have changed.
    ''' </summary>
    Friend Sub UpdateI3_1_ListStateChange()
        ' All three flags are raised every time, even when the calling setter cannot change one of
        ' them. An extra notification only makes bound controls re-read a value that has not
        ' changed.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_3ListEnabled"))
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_3_1ListEnabled"))
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I1_3_1_IsYes"))
    End Sub

    ''' <summary>
    ''' Every amount property below shares this pattern: compare, store, set m_Changed, announce,
    ''' then ReCalculate unless IsBusyInCalculating is True. Equality on Double is exact, so
    ''' assigning 100 over 100.0 changes nothing, while NaN never equals itself and is treated as a
    ''' change on every assignment.
    ''' </summary>
    Public Property I1_4() As Double
        Get
            Return m_I1_4
        End Get
        Set(ByVal value As Double)
            If (m_I1_4 = value) Then Return
            m_I1_4 = value
            m_Changed = True
            ' PropertyChanged fires before ReCalculate runs, so handlers of this event run ahead
            ' of any recalculation the change starts.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_4"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is cleared to 0 through this setter when I 1.3.1 turns to Yes, with one PropertyChanged
    ''' and one ReCalculate if it held a non-zero value.
    ''' </summary>
    Public Property I1_5() As Double
        Get
            Return m_I1_5
        End Get
        Set(ByVal value As Double)
            If (m_I1_5 = value) Then Return
            m_I1_5 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_5"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' I1_6 is not among the amounts the I1_3_1 setter resets, so it keeps its value when I 1.3.1
    ''' turns to Yes.
    ''' </summary>
    Public Property I1_6() As Double
        Get
            Return m_I1_6
        End Get
        Set(ByVal value As Double)
            If (m_I1_6 = value) Then Return
            m_I1_6 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_6"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_7() As Double
        Get
            Return m_I1_7
        End Get
        Set(ByVal value As Double)
            If (m_I1_7 = value) Then Return
            m_I1_7 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_7"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_8() As Double
        Get
            Return m_I1_8
        End Get
        Set(ByVal value As Double)
            If (m_I1_8 = value) Then Return
            m_I1_8 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_8"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like I1_6 and I1_10, this amount is not reset by the I1_3_1 setter.
    ''' </summary>
    Public Property I1_9() As Double
        Get
            Return m_I1_9
        End Get
        Set(ByVal value As Double)
            If (m_I1_9 = value) Then Return
            m_I1_9 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_9"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_10() As Double
        Get
            Return m_I1_10
        End Get
        Set(ByVal value As Double)
            If (m_I1_10 = value) Then Return
            m_I1_10 = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_10"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the first of the six period amounts of I 1.11. All six are reset to 0 through their
    ''' setters when I 1.3.1 turns to Yes.
    ''' </summary>
    Public Property I1_11_First() As Double
        Get
            Return m_I1_11_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_First = value) Then Return
            m_I1_11_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_Second() As Double
        Get
            Return m_I1_11_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_Second = value) Then Return
            m_I1_11_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_Third() As Double
        Get
            Return m_I1_11_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_Third = value) Then Return
            m_I1_11_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_Fourth() As Double
        Get
            Return m_I1_11_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_Fourth = value) Then Return
            m_I1_11_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_Fifth() As Double
        Get
            Return m_I1_11_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_Fifth = value) Then Return
            m_I1_11_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_Sixth() As Double
        Get
            Return m_I1_11_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_Sixth = value) Then Return
            m_I1_11_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The six I1_11_1 periods are reset with I1_11 when I 1.3.1 turns to Yes. Each non-zero one
    ''' raises its own notification during the reset.
    ''' </summary>
    Public Property I1_11_1_First() As Double
        Get
            Return m_I1_11_1_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_1_First = value) Then Return
            m_I1_11_1_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_1_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_1_Second() As Double
        Get
            Return m_I1_11_1_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_1_Second = value) Then Return
            m_I1_11_1_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_1_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_1_Third() As Double
        Get
            Return m_I1_11_1_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_1_Third = value) Then Return
            m_I1_11_1_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_1_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_1_Fourth() As Double
        Get
            Return m_I1_11_1_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_1_Fourth = value) Then Return
            m_I1_11_1_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_1_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_1_Fifth() As Double
        Get
            Return m_I1_11_1_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_1_Fifth = value) Then Return
            m_I1_11_1_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_1_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_1_Sixth() As Double
        Get
            Return m_I1_11_1_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_1_Sixth = value) Then Return
            m_I1_11_1_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_1_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The I1_11_2 periods are the last of the I 1.11 sub-items reset when I 1.3.1 turns to Yes.
    ''' </summary>
    Public Property I1_11_2_First() As Double
        Get
            Return m_I1_11_2_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_2_First = value) Then Return
            m_I1_11_2_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_2_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_2_Second() As Double
        Get
            Return m_I1_11_2_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_2_Second = value) Then Return
            m_I1_11_2_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_2_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_2_Third() As Double
        Get
            Return m_I1_11_2_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_2_Third = value) Then Return
            m_I1_11_2_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_2_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_2_Fourth() As Double
        Get
            Return m_I1_11_2_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_2_Fourth = value) Then Return
            m_I1_11_2_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_2_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_2_Fifth() As Double
        Get
            Return m_I1_11_2_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_2_Fifth = value) Then Return
            m_I1_11_2_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_2_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_2_Sixth() As Double
        Get
            Return m_I1_11_2_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_2_Sixth = value) Then Return
            m_I1_11_2_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_2_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The I1_11_3, I1_11_4 and I1_11_5 periods are not part of that reset and keep their values.
    ''' </summary>
    Public Property I1_11_3_First() As Double
        Get
            Return m_I1_11_3_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_3_First = value) Then Return
            m_I1_11_3_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_3_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_3_Second() As Double
        Get
            Return m_I1_11_3_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_3_Second = value) Then Return
            m_I1_11_3_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_3_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_3_Third() As Double
        Get
            Return m_I1_11_3_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_3_Third = value) Then Return
            m_I1_11_3_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_3_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_3_Fourth() As Double
        Get
            Return m_I1_11_3_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_3_Fourth = value) Then Return
            m_I1_11_3_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_3_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_3_Fifth() As Double
        Get
            Return m_I1_11_3_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_3_Fifth = value) Then Return
            m_I1_11_3_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_3_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_3_Sixth() As Double
        Get
            Return m_I1_11_3_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_3_Sixth = value) Then Return
            m_I1_11_3_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_3_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_4_First() As Double
        Get
            Return m_I1_11_4_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_4_First = value) Then Return
            m_I1_11_4_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_4_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_4_Second() As Double
        Get
            Return m_I1_11_4_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_4_Second = value) Then Return
            m_I1_11_4_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_4_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_4_Third() As Double
        Get
            Return m_I1_11_4_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_4_Third = value) Then Return
            m_I1_11_4_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_4_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_4_Fourth() As Double
        Get
            Return m_I1_11_4_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_4_Fourth = value) Then Return
            m_I1_11_4_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_4_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_4_Fifth() As Double
        Get
            Return m_I1_11_4_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_4_Fifth = value) Then Return
            m_I1_11_4_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_4_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_4_Sixth() As Double
        Get
            Return m_I1_11_4_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_4_Sixth = value) Then Return
            m_I1_11_4_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_4_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_5_First() As Double
        Get
            Return m_I1_11_5_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_5_First = value) Then Return
            m_I1_11_5_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_5_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_5_Second() As Double
        Get
            Return m_I1_11_5_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_5_Second = value) Then Return
            m_I1_11_5_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_5_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_5_Third() As Double
        Get
            Return m_I1_11_5_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_5_Third = value) Then Return
            m_I1_11_5_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_5_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_5_Fourth() As Double
        Get
            Return m_I1_11_5_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_5_Fourth = value) Then Return
            m_I1_11_5_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_5_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_5_Fifth() As Double
        Get
            Return m_I1_11_5_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_5_Fifth = value) Then Return
            m_I1_11_5_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_5_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_11_5_Sixth() As Double
        Get
            Return m_I1_11_5_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_11_5_Sixth = value) Then Return
            m_I1_11_5_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_11_5_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The six I1_12 periods are reset to 0 when I 1.3.1 turns to Yes, so after the reset each of
    ''' them reads 0.
    ''' </summary>
    Public Property I1_12_First() As Double
        Get
            Return m_I1_12_First
        End Get
        Set(ByVal value As Double)
            If (m_I1_12_First = value) Then Return
            m_I1_12_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_12_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_12_Second() As Double
        Get
            Return m_I1_12_Second
        End Get
        Set(ByVal value As Double)
            If (m_I1_12_Second = value) Then Return
            m_I1_12_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_12_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_12_Third() As Double
        Get
            Return m_I1_12_Third
        End Get
        Set(ByVal value As Double)
            If (m_I1_12_Third = value) Then Return
            m_I1_12_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_12_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_12_Fourth() As Double
        Get
            Return m_I1_12_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I1_12_Fourth = value) Then Return
            m_I1_12_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_12_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_12_Fifth() As Double
        Get
            Return m_I1_12_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I1_12_Fifth = value) Then Return
            m_I1_12_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_12_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I1_12_Sixth() As Double
        Get
            Return m_I1_12_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I1_12_Sixth = value) Then Return
            m_I1_12_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I1_12_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This goes to the AprOct row of VALUEEXEMPTEDGOODSCLEAREDS in both the V4 and V5 rule 6(3A)
    ''' builders, for monthly and other returns alike.
    ''' </summary>
    Public Property I2_1_First() As Double
        Get
            Return m_I2_1_First
        End Get
        Set(ByVal value As Double)
            If (m_I2_1_First = value) Then Return
            m_I2_1_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_1_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This goes to the AprOct row of VALUEEXEMPTEDSERVICESPROVIDEDS in both builders.
    ''' </summary>
    Public Property I2_2_First() As Double
        Get
            Return m_I2_2_First
        End Get
        Set(ByVal value As Double)
            If (m_I2_2_First = value) Then Return
            m_I2_2_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_2_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' V5_getAmountPayableUnderRule6_3A reads this for AMOUNTPAIDRULESIXCENVATCREDITS. The V4
    ''' builder fills that element through V4_getAmtPaidUnderCenvatCredit instead.
    ''' </summary>
    Public Property I2_3_First() As Double
        Get
            Return m_I2_3_First
        End Get
        Set(ByVal value As Double)
            If (m_I2_3_First = value) Then Return
            m_I2_3_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_3_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' V5_getAmountPayableUnderRule6_3A reads this for AMOUNTPAIDRULESIXCASHS. In V4, that element
    ''' comes from V4_getAmtPaidByCenvatCash.
    ''' </summary>
    Public Property I2_4_First() As Double
        Get
            Return m_I2_4_First
        End Get
        Set(ByVal value As Double)
            If (m_I2_4_First = value) Then Return
            m_I2_4_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_4_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The V5 builder reads this through V5_getTotalRows, whose rows are of type
    ''' T_GENERAL_DATA_FOUR rather than TWO.
    ''' </summary>
    Public Property I2_5_First() As Double
        Get
            Return m_I2_5_First
        End Get
        Set(ByVal value As Double)
            If (m_I2_5_First = value) Then Return
            m_I2_5_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_5_First"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This goes to the second row of its list: MayNov in a monthly return and JulJan in any other.
    ''' </summary>
    Public Property I2_1_Second() As Double
        Get
            Return m_I2_1_Second
        End Get
        Set(ByVal value As Double)
            If (m_I2_1_Second = value) Then Return
            m_I2_1_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_1_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_2_Second() As Double
        Get
            Return m_I2_2_Second
        End Get
        Set(ByVal value As Double)
            If (m_I2_2_Second = value) Then Return
            m_I2_2_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_2_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_3_Second() As Double
        Get
            Return m_I2_3_Second
        End Get
        Set(ByVal value As Double)
            If (m_I2_3_Second = value) Then Return
            m_I2_3_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_3_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_4_Second() As Double
        Get
            Return m_I2_4_Second
        End Get
        Set(ByVal value As Double)
            If (m_I2_4_Second = value) Then Return
            m_I2_4_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_4_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_5_Second() As Double
        Get
            Return m_I2_5_Second
        End Get
        Set(ByVal value As Double)
            If (m_I2_5_Second = value) Then Return
            m_I2_5_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_5_Second"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

#Region "V4 CENVAT answers"

    ''' <summary>
    ''' Any answer other than Yes, including PleaseSelect, is sent as No. This question has no
    ''' not-asked state, unlike the AT_BOOLEAN_V4 answers below.
    ''' </summary>
    Friend Function V4_getProviding_Exempted_Non_Taxable_Service() As V4.AT_BOOLEAN
        Return If(ExcemptedOrNonTaxableItem = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function

    Friend Function V4_getManufacturing_Exempted_Goods() As V4.AT_BOOLEAN
        Return If(ExcemptedExcisableGoodsItem = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function

    Friend Function V4_getMntng_Sep_Recpt_Cnsmptn_Acct() As V4.AT_BOOLEAN_V4
        ' A question that is not asked is sent as the empty Item value.
        If Not MaintainingSepAccListEnabled Then Return V4.AT_BOOLEAN_V4.Item
        ' The enabled flag is read before the answer, so a stored Yes is ignored and sent as Item
        ' once I 1.1 and I 1.2 are both not Yes.
        Return If(MaintainingSepAccItem = Yes, V4.AT_BOOLEAN_V4.Yes, V4.AT_BOOLEAN_V4.No)
    End Function

    Friend Function V4_getRule_Six_Three_One() As V4.AT_BOOLEAN_V4
        ' A question that is not asked is sent as the empty Item value.
        If Not PayingAmntEqualTo6PercListEnabled Then Return V4.AT_BOOLEAN_V4.Item
        ' Trace: I 1.1 Yes, I 1.3 No and this answer at PleaseSelect gives No, not Item, because
        ' the question is enabled but unanswered.
        Return If(PayingAmntEqualTo6PercItem = Yes, V4.AT_BOOLEAN_V4.Yes, V4.AT_BOOLEAN_V4.No)
    End Function

    Friend Function V4_getRule_Six_Three_Two() As V4.AT_BOOLEAN_V4
        ' A question that is not asked is sent as the empty Item value.
        If Not PayingAmntEqualToCenvatListEnabled Then Return V4.AT_BOOLEAN_V4.Item
        Return If(PayingAmntEqualToCenvatItem = Yes, V4.AT_BOOLEAN_V4.Yes, V4.AT_BOOLEAN_V4.No)
    End Function

    Friend Function V4_getRule_Six_Three_Three() As V4.AT_BOOLEAN_V4
        ' A question that is not asked is sent as the empty Item value.
        If Not CenvatMainainSepAccListEnabled Then Return V4.AT_BOOLEAN_V4.Item
        Return If(CenvatMainainSepAccItem = Yes, V4.AT_BOOLEAN_V4.Yes, V4.AT_BOOLEAN_V4.No)
    End Function

    ''' <summary>
    ''' The rule 6(3A) amounts from I2_1 to I2_5, in the period layout of the V6 builders.
    ''' </summary>
    Friend Function V4_getAmountPayableUnderRule6_3A() As V4.AMOUNTPAYABLECENVATCREDIT63A
        ' The object is created before the Try, so it is returned even when building one element
        ' fails. Elements after the failing one stay unset.
        Dim mObj As New V4.AMOUNTPAYABLECENVATCREDIT63A
        Try
            With mObj
                ' The goods and services values use the same row layout. Which rows appear depends
                ' on m_ReturnUnitPeriod as it stands when this is called.
                .VALUEEXEMPTEDGOODSCLEAREDS = V4_getRows(I2_1_First, I2_1_Second, I2_1_Third, I2_1_Fourth, I2_1_Fifth, I2_1_Sixth)
                .VALUEEXEMPTEDSERVICESPROVIDEDS = V4_getRows(I2_2_First, I2_2_Second, I2_2_Third, I2_2_Fourth, I2_2_Fifth, I2_2_Sixth)
                ' The three paid-amount elements come from helper functions rather than straight
                ' from I2_3 to I2_5.
                .AMOUNTPAIDRULESIXCENVATCREDITS = V4_getAmtPaidUnderCenvatCredit()
                .AMOUNTPAIDRULESIXCASHS = V4_getAmtPaidByCenvatCash()
                .TOTALAMOUNTRULECENVATS = V4_getTotalAmtPaidUnderCenvat()
            End With
        Catch ex As Exception
            ' The exception goes no further: it is shown in a message box and the function still
            ' returns mObj.
            MessageBox.Show("V4.getAmountPayableUnderRule6_3A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return mObj
    End Function

    ''' <summary>
    ''' Six entries AprOct to SepMar for a monthly return, otherwise First as AprOct and Second as JulJan.
    ''' </summary>
    Private Function V4_getRows(ByVal First As Double, ByVal Second As Double, ByVal Third As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As V4.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)
        ' Only Monthly gets six rows. Every other value of m_ReturnUnitPeriod takes the two-row
        ' branch.
        If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
            ' F0 writes the amount with no decimals and no group separators, rounding to a whole
            ' number: 1234.4 gives 1234 and 1234.6 gives 1235. Value is filled as a string, so
            ' this rounding is what the XML carries.
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = First.ToString("F0")})
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Second.ToString("F0")})
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Third.ToString("F0")})
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Fourth.ToString("F0")})
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Fifth.ToString("F0")})
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Sixth.ToString("F0")})
        Else
            ' Second is paired with JulJan, the duration the monthly branch gives to Fourth, so
            ' which period the Second field stands for depends on the return period.
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = First.ToString("F0")})
            lst.Add(New V4.T_GENERAL_DATA_TWO With {.Duration = V4.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Second.ToString("F0")})
        End If
        ' A new array is built on each call, of length 6 for a monthly return and 2 otherwise.
        Return lst.ToArray
    End Function

#End Region

#Region "V5 CENVAT answers"

    ''' <summary>
    ''' This uses the same mapping as the V4 function, but against the V5 enum. Anything but Yes is
    ''' sent as No.
    ''' </summary>
    Friend Function V5_getProviding_Exempted_Non_Taxable_Service() As V5.AT_BOOLEAN
        Return If(ExcemptedOrNonTaxableItem = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function

    Friend Function V5_getManufacturing_Exempted_Goods() As V5.AT_BOOLEAN
        Return If(ExcemptedExcisableGoodsItem = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function

    Friend Function V5_getMntng_Sep_Recpt_Cnsmptn_Acct() As V5.AT_BOOLEAN_V5
        ' A question that is not asked is sent as the empty Item value.
        If Not MaintainingSepAccListEnabled Then Return V5.AT_BOOLEAN_V5.Item
        ' As in V4, a disabled question is sent as Item whatever answer is stored, and an enabled
        ' but unanswered one is sent as No.
        Return If(MaintainingSepAccItem = Yes, V5.AT_BOOLEAN_V5.Yes, V5.AT_BOOLEAN_V5.No)
    End Function

    Friend Function V5_getRule_Six_Three_One() As V5.AT_BOOLEAN_V5
        ' A question that is not asked is sent as the empty Item value.
        If Not PayingAmntEqualTo6PercListEnabled Then Return V5.AT_BOOLEAN_V5.Item
        Return If(PayingAmntEqualTo6PercItem = Yes, V5.AT_BOOLEAN_V5.Yes, V5.AT_BOOLEAN_V5.No)
    End Function

    Friend Function V5_getRule_Six_Three_Two() As V5.AT_BOOLEAN_V5
        ' A question that is not asked is sent as the empty Item value.
        If Not PayingAmntEqualToCenvatListEnabled Then Return V5.AT_BOOLEAN_V5.Item
        Return If(PayingAmntEqualToCenvatItem = Yes, V5.AT_BOOLEAN_V5.Yes, V5.AT_BOOLEAN_V5.No)
    End Function

    Friend Function V5_getRule_Six_Three_Three() As V5.AT_BOOLEAN_V5
        ' A question that is not asked is sent as the empty Item value.
        If Not CenvatMainainSepAccListEnabled Then Return V5.AT_BOOLEAN_V5.Item
        Return If(CenvatMainainSepAccItem = Yes, V5.AT_BOOLEAN_V5.Yes, V5.AT_BOOLEAN_V5.No)
    End Function

    ''' <summary>
    ''' The rule 6(3A) amounts from I2_1 to I2_5, in the period layout of the V6 builders.
    ''' </summary>
    Friend Function V5_getAmountPayableUnderRule6_3A() As V5.AMOUNTPAYABLECENVATCREDIT63A
        ' As in V4, the object exists before the Try, so a failure part-way still returns it, with
        ' the later elements unset.
        Dim mObj As New V5.AMOUNTPAYABLECENVATCREDIT63A
        Try
            With mObj
                .VALUEEXEMPTEDGOODSCLEAREDS = V5_getRows(I2_1_First, I2_1_Second, I2_1_Third, I2_1_Fourth, I2_1_Fifth, I2_1_Sixth)
                .VALUEEXEMPTEDSERVICESPROVIDEDS = V5_getRows(I2_2_First, I2_2_Second, I2_2_Third, I2_2_Fourth, I2_2_Fifth, I2_2_Sixth)
                ' Unlike V4, all five elements here come straight from I2_1 to I2_5 through the
                ' row builders, each using the same period choice.
                .AMOUNTPAIDRULESIXCENVATCREDITS = V5_getRows(I2_3_First, I2_3_Second, I2_3_Third, I2_3_Fourth, I2_3_Fifth, I2_3_Sixth)
                .AMOUNTPAIDRULESIXCASHS = V5_getRows(I2_4_First, I2_4_Second, I2_4_Third, I2_4_Fourth, I2_4_Fifth, I2_4_Sixth)
                ' The total uses T_GENERAL_DATA_FOUR rows built by V5_getTotalRows, not the TWO
                ' rows used for the other four elements.
                .TOTALAMOUNTRULECENVATS = V5_getTotalRows(I2_5_First, I2_5_Second, I2_5_Third, I2_5_Fourth, I2_5_Fifth, I2_5_Sixth)
            End With
        Catch ex As Exception
            ' The exception is only shown to the user; the caller still receives mObj.
            MessageBox.Show("V5.getAmountPayableUnderRule6_3A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return mObj
    End Function

    ''' <summary>
    ''' Six entries AprOct to SepMar for a monthly return, otherwise First as AprOct and Second as JulJan.
    ''' </summary>
    Private Function V5_getRows(ByVal First As Double, ByVal Second As Double, ByVal Third As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As V5.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V5.T_GENERAL_DATA_TWO)
        ' This mirrors V4_getRows with the V5 types: six rows for Monthly, otherwise First as
        ' AprOct and Second as JulJan.
        If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = First.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Second.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Third.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Fourth.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Fifth.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Sixth.ToString("F0")})
        Else
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = First.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Second.ToString("F0")})
        End If
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' This uses the same period layout as V5_getRows, but T_GENERAL_DATA_FOUR rows set only
    ''' Duration, its Specified flag and Value, with no Description flag.
    ''' </summary>
    Private Function V5_getTotalRows(ByVal First As Double, ByVal Second As Double, ByVal Third As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As V5.T_GENERAL_DATA_FOUR()
        Dim lst As New List(Of V5.T_GENERAL_DATA_FOUR)
        If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct, .DurationSpecified = True, .Value = First.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov, .DurationSpecified = True, .Value = Second.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec, .DurationSpecified = True, .Value = Third.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0")})
        Else
            ' For any non-monthly return, only First and Second are written, and Third to Sixth
            ' are dropped.
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct, .DurationSpecified = True, .Value = First.ToString("F0")})
            lst.Add(New V5.T_GENERAL_DATA_FOUR With {.Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0")})
        End If
        ' A new array is built on each call, with 6 entries for Monthly and 2 otherwise, matching
        ' the row count of V5_getRows.
        Return lst.ToArray
    End Function

#End Region

End Class
