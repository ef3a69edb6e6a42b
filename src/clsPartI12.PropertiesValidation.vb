' Holds the editable numeric cells of a return section and keeps their derived totals and splits
' in step. Each numeric setter stores the value, sets the shared m_Changed flag, raises
' PropertyChanged and then runs ReCalculate, unless a recalculation is already in progress.
' ReCalculate uses the IsBusyInCalculating flag so that its own writes to derived properties do
' not start it again. Validate first recalculates, then checks the Yes/No dropdown answers that
' apply to the current SchemaVersion, and puts the results into the bound ErrorMessages and
' WarningMessages lists. New creates the empty dropdown and message lists, and InitNew fills each
' dropdown with PleaseSelect, Yes and No and chooses a starting answer.
Option Explicit On
Imports System.ComponentModel

Partial Public Class clsPartI12
    Implements INotifyPropertyChanged

#Region " Properties "

    ''' <summary>
    ''' Every numeric setter in this region follows one order: compare, store, mark changed, notify,
    ''' then recalculate. The field is stored before the event is raised, so PropertyChanged
    ''' handlers already read the new value.
    ''' </summary>
    Public Property I2_1_Third() As Double
        Get
            Return m_I2_1_Third
        End Get
        Set(ByVal value As Double)
            ' This is an exact Double comparison. Assigning the current value returns at once, so
            ' there is no dirty flag, no event and no recalculation.
            If (m_I2_1_Third = value) Then Return
            m_I2_1_Third = value
            ' m_Changed is shared by every numeric setter here and is exposed through Changed.
            ' Only an explicit assignment to Changed clears it.
            m_Changed = True
            ' The event name is a string literal. It must match the property name exactly, or
            ' bound controls will not refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_1_Third"))
            ' While ReCalculate is running it assigns derived properties such as I2_5_Third. This
            ' check stops those assignments from starting a nested ReCalculate.
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_2_Third() As Double
        Get
            Return m_I2_2_Third
        End Get
        Set(ByVal value As Double)
            If (m_I2_2_Third = value) Then Return
            m_I2_2_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_2_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_3_Third() As Double
        Get
            Return m_I2_3_Third
        End Get
        Set(ByVal value As Double)
            If (m_I2_3_Third = value) Then Return
            m_I2_3_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_3_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_4_Third() As Double
        Get
            Return m_I2_4_Third
        End Get
        Set(ByVal value As Double)
            If (m_I2_4_Third = value) Then Return
            m_I2_4_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_4_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' I2_5_Third is derived by ReCalculate as I2_3_Third + I2_4_Third. If it is set directly to 10
    ''' while those two hold 4 and 5, the setter stores 10, and ReCalculate then sets it back to 9,
    ''' which raises PropertyChanged a second time.
    ''' </summary>
    Public Property I2_5_Third() As Double
        Get
            Return m_I2_5_Third
        End Get
        Set(ByVal value As Double)
            If (m_I2_5_Third = value) Then Return
            m_I2_5_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_5_Third"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_1_Fourth() As Double
        Get
            Return m_I2_1_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I2_1_Fourth = value) Then Return
            m_I2_1_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_1_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_2_Fourth() As Double
        Get
            Return m_I2_2_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I2_2_Fourth = value) Then Return
            m_I2_2_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_2_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_3_Fourth() As Double
        Get
            Return m_I2_3_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I2_3_Fourth = value) Then Return
            m_I2_3_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_3_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_4_Fourth() As Double
        Get
            Return m_I2_4_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I2_4_Fourth = value) Then Return
            m_I2_4_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_4_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' I2_5_Fourth is also recomputed by ReCalculate, from I2_3_Fourth + I2_4_Fourth, so a value
    ''' set directly here is replaced on the next recalculation.
    ''' </summary>
    Public Property I2_5_Fourth() As Double
        Get
            Return m_I2_5_Fourth
        End Get
        Set(ByVal value As Double)
            If (m_I2_5_Fourth = value) Then Return
            m_I2_5_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_5_Fourth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_1_Fifth() As Double
        Get
            Return m_I2_1_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I2_1_Fifth = value) Then Return
            m_I2_1_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_1_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_2_Fifth() As Double
        Get
            Return m_I2_2_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I2_2_Fifth = value) Then Return
            m_I2_2_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_2_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_3_Fifth() As Double
        Get
            Return m_I2_3_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I2_3_Fifth = value) Then Return
            m_I2_3_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_3_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_4_Fifth() As Double
        Get
            Return m_I2_4_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I2_4_Fifth = value) Then Return
            m_I2_4_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_4_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_5_Fifth() As Double
        Get
            Return m_I2_5_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_I2_5_Fifth = value) Then Return
            m_I2_5_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_5_Fifth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property


    Public Property I2_1_Sixth() As Double
        Get
            Return m_I2_1_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I2_1_Sixth = value) Then Return
            m_I2_1_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_1_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If

        End Set
    End Property


    Public Property I2_2_Sixth() As Double
        Get
            Return m_I2_2_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I2_2_Sixth = value) Then Return
            m_I2_2_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_2_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property


    Public Property I2_3_Sixth() As Double
        Get
            Return m_I2_3_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I2_3_Sixth = value) Then Return
            m_I2_3_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_3_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_4_Sixth() As Double
        Get
            Return m_I2_4_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I2_4_Sixth = value) Then Return
            m_I2_4_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_4_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property

    Public Property I2_5_Sixth() As Double
        Get
            Return m_I2_5_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_I2_5_Sixth = value) Then Return
            m_I2_5_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I2_5_Sixth"))
            If Not (IsBusyInCalculating) Then
                ReCalculate()
            End If
        End Set
    End Property


#End Region

    ''' <summary>
    ''' A plain flag accessor. Unlike the numeric setters, it raises no PropertyChanged and starts
    ''' no recalculation.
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
    ''' Rebuilds every derived cell from the inputs on each call. Derived values are assigned
    ''' through their properties, so each one that changes raises PropertyChanged and sets
    ''' m_Changed.
    ''' </summary>
    Public Sub ReCalculate()
        Dim RatioInputGoodsInputServices As Double
        ' This re-entry guard works together with the check in each numeric setter. The flag is
        ' set before any derived assignment, so nested setter calls skip recalculation.
        If (IsBusyInCalculating) Then Exit Sub
        Me.IsBusyInCalculating = True
        Try
            ' Column 5 of row I2 is the sum of columns 3 and 4, for each of the six periods First
            ' through Sixth.
            I2_5_First = I2_3_First + I2_4_First
            I2_5_Second = I2_3_Second + I2_4_Second
            I2_5_Third = I2_3_Third + I2_4_Third
            I2_5_Fourth = I2_3_Fourth + I2_4_Fourth
            I2_5_Fifth = I2_3_Fifth + I2_4_Fifth
            I2_5_Sixth = I2_3_Sixth + I2_4_Sixth

            ' Order matters here: I1_6 and I1_9 must be computed before I1_10 adds them together.
            ' For example, I1_4=300 and I1_5=200 give I1_6=500; with I1_9=500 this gives
            ' I1_10=1000.
            I1_6 = I1_4 + I1_5
            I1_9 = I1_7 + I1_8

            I1_10 = I1_6 + I1_9

            ' Row 3 is the remainder of row 11 after rows 1 and 2 are taken out. For example, 1000
            ' - (100 + 200) gives 700. The result can be negative if rows 1 and 2 exceed the
            ' total.
            I1_11_3_First = I1_11_First - (I1_11_1_First + I1_11_2_First)
            I1_11_3_Second = I1_11_Second - (I1_11_1_Second + I1_11_2_Second)
            I1_11_3_Third = I1_11_Third - (I1_11_1_Third + I1_11_2_Third)
            I1_11_3_Fourth = I1_11_Fourth - (I1_11_1_Fourth + I1_11_2_Fourth)
            I1_11_3_Fifth = I1_11_Fifth - (I1_11_1_Fifth + I1_11_2_Fifth)
            I1_11_3_Sixth = I1_11_Sixth - (I1_11_1_Sixth + I1_11_2_Sixth)

            ' The ratio defaults to 0, so when I1_10 is zero or negative there is no division by
            ' zero. In that case every I1_11_4 value becomes 0 and every I1_11_5 value equals the
            ' rounded I1_11_3.
            RatioInputGoodsInputServices = 0
            If (I1_10 > 0) Then
                RatioInputGoodsInputServices = I1_6 / I1_10
            End If
            ' Row 4 is the I1_6 share of row 3. Math.Round with no mode rounds halves to even: a
            ' ratio of 0.5 with row 3 at 700 gives 350, and with 701 gives 350.5, which rounds to
            ' 350.
            I1_11_4_First = Math.Round(RatioInputGoodsInputServices * I1_11_3_First)
            I1_11_4_Second = Math.Round(RatioInputGoodsInputServices * I1_11_3_Second)
            I1_11_4_Third = Math.Round(RatioInputGoodsInputServices * I1_11_3_Third)
            I1_11_4_Fourth = Math.Round(RatioInputGoodsInputServices * I1_11_3_Fourth)
            I1_11_4_Fifth = Math.Round(RatioInputGoodsInputServices * I1_11_3_Fifth)
            I1_11_4_Sixth = Math.Round(RatioInputGoodsInputServices * I1_11_3_Sixth)

            ' Row 5 is whatever is left of row 3 after the rounded row 4. Rows 4 and 5 therefore
            ' add back to row 3 when row 3 is a whole number, for example 700 - 350 = 350.
            I1_11_5_First = Math.Round((I1_11_3_First - I1_11_4_First))
            I1_11_5_Second = Math.Round((I1_11_3_Second - I1_11_4_Second))
            I1_11_5_Third = Math.Round((I1_11_3_Third - I1_11_4_Third))
            I1_11_5_Fourth = Math.Round((I1_11_3_Fourth - I1_11_4_Fourth))
            I1_11_5_Fifth = Math.Round((I1_11_3_Fifth - I1_11_4_Fifth))
            I1_11_5_Sixth = Math.Round((I1_11_3_Sixth - I1_11_4_Sixth))

        Catch ex As Exception
            ' Any exception stops the rest of the derivations and is shown to the user instead of
            ' being rethrown. Cells that were assigned before the failure keep their new values.
            MsgBox(ex.Message)
        Finally
            ' The flag is reset even after an error, so later setter calls can recalculate again.
            Me.IsBusyInCalculating = False
        End Try

    End Sub

#Region " Error Handling "

    ''' <summary>
    ''' Validate clears and refills this list in place rather than replacing it. Because it is a
    ''' BindingList, anything bound to it receives list-change notifications.
    ''' </summary>
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when no error entries were produced. Warning entries do not affect the
    ''' result.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim lstErrIVAT121 As New List(Of clsValidateInfo)
            Dim lstWarnIVAT121 As New List(Of clsValidateInfo)
            ' Recalculating first means the checks run against current derived values, even if an
            ' earlier recalculation was skipped.
            Me.ReCalculate()
            Dim strMessage As String = ""
            ' VB runs only the first Case that matches. UNKNOWN appears in both lists, so an
            ' unknown version gets the first set of checks and never the second. Versions SIX to
            ' NINE get only the second set, and any version in neither list adds no errors.
            Select Case SchemaVersion
                Case enmSchemaVersions.UNKNOWN, enmSchemaVersions.THREE, enmSchemaVersions.FOUR, enmSchemaVersions.FIVE
                    ' Questions 1.1 and 1.2 are checked whenever this branch runs. Each one left
                    ' at PleaseSelect adds an error tagged with its section label.
                    If (Me.ExcemptedOrNonTaxableItem = PleaseSelect) Then
                        strMessage = "Please select a replay to whether providing any exempted service or non-taxable service."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.1", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.ExcemptedExcisableGoodsItem = PleaseSelect) Then
                        strMessage = "Please select a replay to whether manufacturing any exempted excisable goods."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.2", strMessage, ValidationResultType.Error))
                    End If
                    ' The remaining questions count as errors only while their list is enabled.
                    ' InitNew leaves them at PleaseSelect, so an enabled but unanswered one fails
                    ' validation.
                    If (Me.MaintainingSepAccListEnabled = True AndAlso Me.MaintainingSepAccItem = PleaseSelect) Then
                        strMessage = "Please select a replay to whether maintaining separate account for receipt or consumption of input service and input goods."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.3", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.PayingAmntEqualTo6PercListEnabled = True AndAlso Me.PayingAmntEqualTo6PercItem = PleaseSelect) Then
                        strMessage = "Please select a replay to whether paying an amount equal to 6% of the value of exempted goods and exempted services."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.4.1", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.PayingAmntEqualToCenvatListEnabled = True AndAlso Me.PayingAmntEqualToCenvatItem = PleaseSelect) Then
                        strMessage = "Please select a replay to whether paying an amount equivalent to CENVAT Credit attributable to inputs and input services used in or in relation to manufacture of exempted goods or provision of exempted services."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.4.2", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.CenvatMainainSepAccListEnabled = True AndAlso Me.CenvatMainainSepAccItem = PleaseSelect) Then
                        strMessage = "Please select a replay to whether maintaining separate account for receipt or consumption of input goods, " + _
                                             "taking CENVAT credit only on inputs (used in or in relation to the manufacture of dutiable final products excluding exempted goods and for the provision of output services excluding exempted services) and paying " + _
                                             "an amount equivalent to CENVAT Credit attributable to input services used in or in relation to manufacture of " + _
                                             "exempted goods or provision of exempted services."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.4.3", strMessage, ValidationResultType.Error))
                    End If


                ' For SIX to NINE, the I1_x answers are checked the same way: 1.1 and 1.2 always,
                ' and 1.3 and 1.3.1 only while their lists are enabled.
                Case enmSchemaVersions.UNKNOWN, enmSchemaVersions.SIX, enmSchemaVersions.SEVEN, enmSchemaVersions.EIGHT, enmSchemaVersions.NINE
                    If (Me.I1_1 = PleaseSelect) Then
                        strMessage = "Please select a replay to whether providing any exempted service or non-taxable service ('Y'/'N')"
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.1", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.I1_2 = PleaseSelect) Then
                        strMessage = "Please select a replay to whether manufacturing any exempted excisable goods ('Y'/'N')"
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.2", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.I1_3ListEnabled = True AndAlso Me.I1_3 = PleaseSelect) Then
                        strMessage = "Please select a replay to whether exclusively engaged either  in the provision of exempted " + _
                                             "services or in the manufacture of exempted goods [refer to rule 6(2) of the CENVAT Credit Rules 2004] ('Y'/" + _
                                             " 'N')."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.3", strMessage, ValidationResultType.Error))
                    End If
                    If (Me.I1_3_1ListEnabled = True AndAlso Me.I1_3_1 = PleaseSelect) Then
                        strMessage = "Please select a replay to whether paying an amount equal to 2% / 7% / 6% " + _
                                             " the value of exempted services/goods under rule 6(3)(i) of CENVAT Credit Rules, 2004 ('Y'/ 'N')."
                        lstErrIVAT121.Add(New clsValidateInfo(Me, "Part I 1.3.1", strMessage, ValidationResultType.Error))
                    End If
                    ' This runs only in the SIX to NINE branch and only after the checks above.
                    ' Those checks therefore see the enabled states as they were before this call.
                    Me.UpdateI3_1_ListStateChange()
            End Select

            ' Old messages are dropped before the new ones are copied in, so after a successful
            ' run the bound list holds exactly this run's errors.
            Me.ErrorMessages.Clear()
            For Each itmError As clsValidateInfo In lstErrIVAT121
                Me.ErrorMessages.Add(itmError)
            Next
            ' Warnings are replaced in the same way, from the local warning list built during this
            ' run.
            Me.WarningMessages.Clear()
            For Each itmWAR As clsValidateInfo In lstWarnIVAT121
                Me.WarningMessages.Add(itmWAR)
            Next
            ' Any error entry makes validation fail, whether or not warnings are present.
            Return (lstErrIVAT121.Count <= 0)

        Catch ex As Exception

            ' On an exception, the message lists may keep their earlier contents or be only partly
            ' refilled, and the method reports failure.
            MessageBox.Show("Validate I 12  " + ex.Message)
            Return False
        End Try
    End Function
#End Region

    ''' <summary>
    ''' This field starts at UNKNOWN, a value that Validate sends to the first group of checks.
    ''' </summary>
    Private m_SchemaVersion As enmSchemaVersions = enmSchemaVersions.UNKNOWN
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The handler receives Confirmed ByRef, so it can write a decision back to the code that
    ''' raises it.
    ''' </summary>
    Public Delegate Sub ConfirmChange_I3_1_YesEventHandler(ByVal sender As Object, ByRef Confirmed As Boolean)

    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.[Select]

    ''' <summary>
    ''' Unlike the numeric properties, this setter does not set m_Changed, raise PropertyChanged or
    ''' recalculate.
    ''' </summary>
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return Me.m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            If (m_ReturnUnitPeriod = value) Then Exit Property
            m_ReturnUnitPeriod = value
        End Set
    End Property


    ''' <summary>
    ''' Creates empty dropdown and message lists so that bindings never see Nothing. The dropdown
    ''' entries and default answers are added only by InitNew.
    ''' </summary>
    Public Sub New()


        ExcemptedOrNonTaxableList = New BindingList(Of String)
        ExcemptedExcisableGoodsList = New BindingList(Of String)
        MaintainingSepAccList = New BindingList(Of String)
        PayingAmntEqualTo6PercList = New BindingList(Of String)
        PayingAmntEqualToCenvatList = New BindingList(Of String)
        CenvatMainainSepAccList = New BindingList(Of String)

        I1_1List = New BindingList(Of String)
        I1_2List = New BindingList(Of String)
        I1_3List = New BindingList(Of String)
        I1_3_1List = New BindingList(Of String)

        Me.ErrorMessages = New BindingList(Of clsValidateInfo)
        Me.WarningMessages = New BindingList(Of clsValidateInfo)
    End Sub
    ''' <summary>
    ''' Fills every dropdown with PleaseSelect, Yes and No, in that order, and picks a starting
    ''' answer by index. It can be called again: each list is cleared before it is filled.
    ''' </summary>
    Public Sub InitNew()
        Try
            ' The message lists are re-created only if they have been set to Nothing through their
            ' public setters. Otherwise the existing bound instances are kept.
            If Me.ErrorMessages Is Nothing Then
                Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            End If
            If Me.WarningMessages Is Nothing Then
                Me.WarningMessages = New BindingList(Of clsValidateInfo)
            End If

            If Me.ExcemptedOrNonTaxableList Is Nothing Then
                Me.ExcemptedOrNonTaxableList = New BindingList(Of String)
            End If
            ' Clearing first keeps each list at exactly three entries. The index lookups below
            ' rely on index 0 being PleaseSelect and index 2 being No.
            Me.ExcemptedOrNonTaxableList.Clear()
            With Me.ExcemptedOrNonTaxableList
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            ' Index 2 is No, so question 1.1 starts answered with No. This means it passes the
            ' PleaseSelect check in Validate until the user changes it.
            Me.ExcemptedOrNonTaxableItem = Me.ExcemptedOrNonTaxableList(2)

            If Me.ExcemptedExcisableGoodsList Is Nothing Then
                Me.ExcemptedExcisableGoodsList = New BindingList(Of String)
            End If
            Me.ExcemptedExcisableGoodsList.Clear()
            With Me.ExcemptedExcisableGoodsList
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            Me.ExcemptedExcisableGoodsItem = Me.ExcemptedExcisableGoodsList(2)

            If Me.MaintainingSepAccList Is Nothing Then
                Me.MaintainingSepAccList = New BindingList(Of String)
            End If
            Me.MaintainingSepAccList.Clear()
            With Me.MaintainingSepAccList
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            ' Index 0 is PleaseSelect, so this question fails validation whenever its list is
            ' enabled and the user has not answered it.
            Me.MaintainingSepAccItem = Me.MaintainingSepAccList(0)


            If Me.PayingAmntEqualTo6PercList Is Nothing Then
                Me.PayingAmntEqualTo6PercList = New BindingList(Of String)
            End If
            Me.PayingAmntEqualTo6PercList.Clear()
            With Me.PayingAmntEqualTo6PercList
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            Me.PayingAmntEqualTo6PercItem = Me.PayingAmntEqualTo6PercList(0)


            If Me.PayingAmntEqualToCenvatList Is Nothing Then
                Me.PayingAmntEqualToCenvatList = New BindingList(Of String)
            End If
            Me.PayingAmntEqualToCenvatList.Clear()
            With Me.PayingAmntEqualToCenvatList
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            Me.PayingAmntEqualToCenvatItem = Me.PayingAmntEqualToCenvatList(0)


            If Me.CenvatMainainSepAccList Is Nothing Then
                Me.CenvatMainainSepAccList = New BindingList(Of String)
            End If
            Me.CenvatMainainSepAccList.Clear()
            With Me.CenvatMainainSepAccList
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            Me.CenvatMainainSepAccItem = Me.CenvatMainainSepAccList(0)


            If Me.I1_1List Is Nothing Then
                Me.I1_1List = New BindingList(Of String)
            End If
            Me.I1_1List.Clear()
            With Me.I1_1List
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            ' Like 1.1 and 1.2 in the older format, I1_1 and I1_2 start at No, because index 2
            ' holds No.
            Me.I1_1 = Me.I1_1List(2)

            If Me.I1_2List Is Nothing Then
                Me.I1_2List = New BindingList(Of String)
            End If
            Me.I1_2List.Clear()
            With Me.I1_2List
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            Me.I1_2 = Me.I1_2List(2)

            If Me.I1_3List Is Nothing Then
                Me.I1_3List = New BindingList(Of String)
            End If
            Me.I1_3List.Clear()
            With Me.I1_3List
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            ' I1_3 and I1_3_1 start at PleaseSelect. This matters only when their lists are
            ' enabled during Validate.
            Me.I1_3 = Me.I1_3List(0)

            If Me.I1_3_1List Is Nothing Then
                Me.I1_3_1List = New BindingList(Of String)
            End If
            Me.I1_3_1List.Clear()
            With Me.I1_3_1List
                .Add(PleaseSelect)
                .Add(Yes)
                .Add(No)
            End With
            Me.I1_3_1 = Me.I1_3_1List(0)
        Catch ex As Exception
            ' A failure part-way through leaves the lists filled up to that point. The exception
            ' is shown and not rethrown, so the caller continues.
            MessageBox.Show("InitNew PartI12 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
