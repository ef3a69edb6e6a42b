''' <summary>
''' Class for the return settings
''' </summary>
<Serializable()> _
Public Class clsReturnSettings
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "Constructor"


    ''' <summary>
    ''' Defaults go through the setters. The Boolean fields start False, so each assignment of True
    ''' differs and sets m_Changed, while the False assignments change nothing. A new instance
    ''' therefore reports IsChanged True until ResetChanges is called.
    ''' </summary>
    Public Sub New()

        '-------------------------------------------------------------------
        AutoCalcReverseCharge = False
        AutoCalcAbatement = False
        AutoCalcSTPayable = True
        AutoCalcEduCessPayable = True
        AutoCalcSHECPayable = True
        AutoCalcSBCessPayable = True
        AutoCalcKrishiKalyanPayable = True

        AutoFillD1Row = True
        AutoFillDA1Row = True
        AutoFillDB1Row = True
        AutoFillE1Row = True
        AutoFillF1Row = True


    End Sub


#End Region

#Region "Fields"

#End Region

#Region "Settings"

    ''' <summary>
    ''' The setter below only ever stores False, so this option stays off. Clone and SetValues also
    ''' set it to False instead of copying it.
    ''' </summary>
    Private m_AutoCalcReverseCharge As Boolean = False
    Public Property AutoCalcReverseCharge() As Boolean
        Get
            Return m_AutoCalcReverseCharge
        End Get
        Set(ByVal value As Boolean)

            If m_AutoCalcReverseCharge <> value Then
                m_AutoCalcReverseCharge = False

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcReverseCharge"))
            End If

        End Set
    End Property
    ''' <summary>
    ''' Handled like AutoCalcReverseCharge: the setter always stores False, and Clone and SetValues
    ''' set it to False.
    ''' </summary>
    Private m_AutoCalcAbatement As Boolean = False
    Public Property AutoCalcAbatement() As Boolean
        Get
            Return m_AutoCalcAbatement
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcAbatement <> value Then
                m_AutoCalcAbatement = False

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcAbatement"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' With no initializer the field starts False, so the constructor's True assignment counts as a
    ''' change.
    ''' </summary>
    Private m_AutoCalcSTPayable As Boolean
    Public Property AutoCalcSTPayable() As Boolean
        Get
            Return m_AutoCalcSTPayable
        End Get
        Set(ByVal value As Boolean)
            ' The remaining setters all share this pattern. A value equal to the stored one is
            ' ignored; otherwise it is stored, the shared flag is set and PropertyChanged is
            ' raised. The event carries the property's name as a string, so it must be renamed
            ' together with the property or bound controls stop refreshing.
            If m_AutoCalcSTPayable <> value Then
                m_AutoCalcSTPayable = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcSTPayable"))
            End If
        End Set
    End Property
    Private m_AutoCalcEduCessPayable As Boolean
    Public Property AutoCalcEduCessPayable() As Boolean
        Get
            Return m_AutoCalcEduCessPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcEduCessPayable <> value Then
                m_AutoCalcEduCessPayable = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcEduCessPayable"))
            End If
        End Set
    End Property
    Private m_AutoCalcSHECPayable As Boolean
    Public Property AutoCalcSHECPayable() As Boolean
        Get
            Return m_AutoCalcSHECPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcSHECPayable <> value Then
                m_AutoCalcSHECPayable = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcSHECPayable"))
            End If
        End Set
    End Property
    Private m_AutoCalcSBCessPayable As Boolean
    Public Property AutoCalcSBCessPayable() As Boolean
        Get
            Return m_AutoCalcSBCessPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcSBCessPayable <> value Then
                m_AutoCalcSBCessPayable = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcSBCessPayable"))
            End If
        End Set
    End Property
    Private m_AutoCalcKrishiKalyanPayable As Boolean
    Public Property AutoCalcKrishiKalyanPayable() As Boolean
        Get
            Return m_AutoCalcKrishiKalyanPayable
        End Get
        Set(ByVal value As Boolean)
            If m_AutoCalcKrishiKalyanPayable <> value Then
                m_AutoCalcKrishiKalyanPayable = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcKrishiKalyanPayable"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' The five AutoFill options all follow the pattern above and are set to True by the
    ''' constructor.
    ''' </summary>
    Private m_AutoFillD1Row As Boolean
    Public Property AutoFillD1Row() As Boolean
        Get
            Return m_AutoFillD1Row
        End Get
        Set(ByVal value As Boolean)
            If m_AutoFillD1Row <> value Then
                m_AutoFillD1Row = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillD1Row"))
            End If
        End Set
    End Property

    Private m_AutoFillDA1Row As Boolean
    Public Property AutoFillDA1Row() As Boolean
        Get
            Return m_AutoFillDA1Row
        End Get
        Set(ByVal value As Boolean)
            If m_AutoFillDA1Row <> value Then
                m_AutoFillDA1Row = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillDA1Row"))
            End If
        End Set
    End Property

    Private m_AutoFillDB1Row As Boolean
    Public Property AutoFillDB1Row() As Boolean
        Get
            Return m_AutoFillDB1Row
        End Get
        Set(ByVal value As Boolean)
            If m_AutoFillDB1Row <> value Then
                m_AutoFillDB1Row = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillDB1Row"))
            End If
        End Set
    End Property

    Private m_AutoFillE1Row As Boolean
    Public Property AutoFillE1Row() As Boolean
        Get
            Return m_AutoFillE1Row
        End Get
        Set(ByVal value As Boolean)
            If m_AutoFillE1Row <> value Then
                m_AutoFillE1Row = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillE1Row"))
            End If
        End Set
    End Property

    Private m_AutoFillF1Row As Boolean
    Public Property AutoFillF1Row() As Boolean
        Get
            Return m_AutoFillF1Row
        End Get
        Set(ByVal value As Boolean)
            If m_AutoFillF1Row <> value Then
                m_AutoFillF1Row = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillF1Row"))
            End If
        End Set
    End Property
#End Region

#Region "Methods"

    Public Function Clone() As clsReturnSettings
        ' The copy starts from the constructor defaults, so only values that differ from them
        ' change anything. For example, if AutoFillE1Row is False here, the clone's setter sees
        ' True against False and stores False. The clone's flag is already set by its own
        ' constructor.
        Dim retval As New clsReturnSettings

        With retval
            ' The first two options are set to False rather than copied.
            .AutoCalcReverseCharge = False
            .AutoCalcAbatement = False
            .AutoCalcSTPayable = AutoCalcSTPayable
            .AutoCalcEduCessPayable = AutoCalcEduCessPayable
            .AutoCalcSHECPayable = AutoCalcSHECPayable
            .AutoCalcSBCessPayable = AutoCalcSBCessPayable
            .AutoCalcKrishiKalyanPayable = AutoCalcKrishiKalyanPayable

            .AutoFillD1Row = AutoFillD1Row
            .AutoFillDA1Row = AutoFillDA1Row
            .AutoFillDB1Row = AutoFillDB1Row
            .AutoFillE1Row = AutoFillE1Row
            .AutoFillF1Row = AutoFillF1Row

        End With

        Return retval

    End Function

    Public Function SetValues(ByVal Settings As clsReturnSettings) As Boolean
        ' Set to False rather than read from Settings, as in Clone.
        AutoCalcReverseCharge = False
        AutoCalcAbatement = False
        ' The rest are copied through the setters, so only options that differ from the current
        ' ones raise events and mark this object changed. The result is always True.
        AutoCalcSTPayable = Settings.AutoCalcSTPayable
        AutoCalcEduCessPayable = Settings.AutoCalcEduCessPayable
        AutoCalcSHECPayable = Settings.AutoCalcSHECPayable
        AutoCalcSBCessPayable = Settings.AutoCalcSBCessPayable
        AutoCalcKrishiKalyanPayable = Settings.AutoCalcKrishiKalyanPayable

        AutoFillD1Row = Settings.AutoFillD1Row
        AutoFillDA1Row = Settings.AutoFillDA1Row
        AutoFillDB1Row = Settings.AutoFillDB1Row

        AutoFillE1Row = Settings.AutoFillE1Row
        AutoFillF1Row = Settings.AutoFillF1Row

        Return True
    End Function

    Public Sub ResetChanges()
        ' Clears the single flag that the setters share.
        m_Changed = False
    End Sub

    Public Function IsChanged()
        ' True once any setter has stored a differing value since the last ResetChanges, including
        ' the constructor's own defaults.
        Return m_Changed
    End Function

#End Region

#Region "INotifyPropertyChanged Members"

    ''' <summary>
    ''' Although it is declared last, this initializer runs before the constructor body, like every
    ''' field initializer.
    ''' </summary>
    Protected m_Changed As Boolean = False
    ''' <summary>
    ''' Raised on the receiving object, so the assignments made by Clone and SetValues notify the
    ''' clone or this object, never the source.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#End Region


End Class
