' Sizes data grids to fit their rows and exposes the binding sources that connect the ST3 return
' object to the form's controls. Setting ST3Return is the entry point: a non-null return triggers
' Add_AllBinding, which wires the sections of the return to the form. The two sizing helpers can
' be called from any thread. They marshal themselves onto the grid's UI thread before touching
' Height or Size. Each binding-source property is a plain get/set over its backing field, and
' several backing fields are declared WithEvents so that handlers declared with Handles follow
' whatever instance is assigned.
Imports EvsaTia.Enumerations
Partial Public Class frmST3Return
    Inherits Form
    Implements EvsaTia.IST3Form

    ''' <summary>
    ''' Its signature matches GridB1AdvSetSize, so the method can re-enter itself through
    ''' Control.Invoke.
    ''' </summary>
    Private Delegate Sub GridB1AdvSetSizeCallback(ByVal value As Integer)
    ''' <summary>
    ''' Sets the height of the B1 ad valorem grid. Off the UI thread, InvokeRequired is True, so the
    ''' call is re-issued through Invoke and lands in the Else branch on the owning thread.
    ''' </summary>
    Private Sub GridB1AdvSetSize(ByVal value As Integer)

        If Me.dgvAdvaloremRateB1.InvokeRequired Then
            Dim d As New GridB1AdvSetSizeCallback(AddressOf GridB1AdvSetSize)
            ' Invoke is synchronous. The caller waits until the UI thread has applied the height,
            ' and the argument travels boxed in the object array.
            Me.dgvAdvaloremRateB1.Invoke(d, New Object() {value})
        Else
            Me.dgvAdvaloremRateB1.Height = value
        End If

    End Sub

    ''' <summary>
    ''' The parameter is declared ByRef to mirror ResizeDgvAsync. The method never reassigns it, so
    ''' only the grid reference itself matters.
    ''' </summary>
    Private Delegate Sub ResizeDgvAsyncCallback(ByRef value As DataGridView)
    ''' <summary>
    ''' Resizes a grid so that its height equals header height plus all visible rows plus a visible
    ''' horizontal scrollbar, while the width is kept. For example, a 23-pixel header, four visible
    ''' 22-pixel rows and a 17-pixel visible scrollbar give 23 + 88 + 17 = 128.
    ''' </summary>
    Private Sub ResizeDgvAsync(ByRef value As DataGridView)

        If value.InvokeRequired Then
            Dim d As New ResizeDgvAsyncCallback(AddressOf ResizeDgvAsync)
            ' Re-enters this method on the grid's UI thread, where InvokeRequired is False and the
            ' sizing branch runs.
            value.Invoke(d, New Object() {value})
        Else
            Dim originalHeight As Integer
            Try
                ' Captured before any calculation so that the Catch block can put the grid back to
                ' the height it had on entry.
                originalHeight = value.Height
                Dim Height As Integer = value.ColumnHeadersHeight
                ' Passing Visible makes GetRowsHeight sum only rows that are displayed, so
                ' filtered or hidden rows add nothing to the height.
                Height += value.Rows.GetRowsHeight(DataGridViewElementStates.Visible)
                Dim c As New Control
                ' The grid's own scrollbars are child controls, so scanning Controls finds them.
                ' Each match is checked with its exact type, so a vertical scrollbar never adds to
                ' the height.
                For Each c In value.Controls
                    If c.GetType = GetType(HScrollBar) Then
                        ' A horizontal scrollbar takes height only while it is shown. Without this
                        ' check, the extra height would leave a blank strip under the last row.
                        If c.Visible = True Then
                            Height += c.Height
                        End If
                    End If
                Next
                Dim sz As New System.Drawing.Size(value.Width, Height)
                ' The size is assigned only when it differs, which avoids a redundant layout and
                ' resize pass when the grid already fits.
                If Not value.Size.Equals(sz) Then
                    value.Size = sz
                End If
            Catch ex As Exception
                ' With a debugger attached, the message includes the routine label, the error text
                ' and the stack trace. In the format string, {0} is a line break, {1} the label,
                ' {2} the message and {3} the stack.
                If Diagnostics.Debugger.IsAttached Then
                    Dim msg As String = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "SERVICE.ResizeDgvAsync ", ex.Message, ex.StackTrace)
                    MessageBox.Show(msg, "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Else
                    ' Outside the debugger, only a short message with the error text is shown, as
                    ' information rather than as an error.
                    MessageBox.Show("Grid size Adjust Async " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' After a failure, the height captured at entry is restored, so a half-computed
                ' height is not left on the grid.
                value.Height = originalHeight
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Declared WithEvents so that any Handles clause for the return's events stays attached to
    ''' whichever return object is currently assigned.
    ''' </summary>
    Private WithEvents _ST3Return As clsReturn
    Public Property ST3Return() As clsReturn
        Get
            Return _ST3Return
        End Get
        Set(ByVal value As clsReturn)
            _ST3Return = value
            ' Only a non-null return is bound. Assigning Nothing clears the field without calling
            ' Add_AllBinding, and assigning a return again calls Add_AllBinding again.
            If _ST3Return IsNot Nothing Then
                Me.Add_AllBinding()
            End If
        End Set
    End Property

    Public ReadOnly Property CurrentServicePart() As clsServicePart
        Get
            ' Current is the item at ServiceBindSrc's position, or Nothing when the list is empty.
            ' The returned Object is converted to clsServicePart at run time.
            Return Me.ServiceBindSrc.Current
        End Get
    End Property

    ''' <summary>
    ''' Being WithEvents, reassigning this field through ReturnBindSrc moves any Handles-declared
    ''' event handlers to the new BindingSource.
    ''' </summary>
    Private WithEvents m_ReturnBindSrc As BindingSource
    Public Property ReturnBindSrc() As BindingSource
        Get
            Return m_ReturnBindSrc
        End Get
        Set(ByVal value As BindingSource)
            ' Only the reference is replaced. Controls already bound to the previous BindingSource
            ' keep that binding.
            m_ReturnBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' This property and the other setters that follow likewise only replace their reference
    ''' without rebinding anything.
    ''' </summary>
    Public Property ColumnHeadingsBindSrc() As BindingSource
        Get
            Return m_ColumnHeadingsBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ColumnHeadingsBindSrc = value
        End Set
    End Property

    Public Property SheetColumnsBindSrc() As BindingSource
        Get
            Return m_SheetColumnsBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_SheetColumnsBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' The Part A source is WithEvents, so its position and list-change handlers move with any
    ''' instance assigned here.
    ''' </summary>
    Private WithEvents m_PartABindSrc As BindingSource
    Public Property PartABindSrc() As BindingSource
        Get
            Return m_PartABindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartABindSrc = value
        End Set
    End Property

    Public Property ReturnTypeListBindSrc() As BindingSource
        Get
            Return m_ReturnTypeListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ReturnTypeListBindSrc = value
        End Set
    End Property

    Public Property ReturnPeriodListBindSrc() As BindingSource
        Get
            Return m_ReturnPeriodListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ReturnPeriodListBindSrc = value
        End Set
    End Property

    Public Property ConstitutionListBindSrc() As BindingSource
        Get
            Return m_ConstitutionListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ConstitutionListBindSrc = value
        End Set
    End Property

    Public Property LargeTaxPayerListBindSrc() As BindingSource
        Get
            Return m_LargeTaxPayerListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_LargeTaxPayerListBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' Service parts are navigated through this source. CurrentServicePart reads its Current item,
    ''' so reassigning it changes what that property returns.
    ''' </summary>
    Private WithEvents m_ServiceBindSrc As BindingSource
    Public Property ServiceBindSrc() As BindingSource
        Get
            Return m_ServiceBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ServiceBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' The A10 list sources are WithEvents for the first two only. The remaining A10, A11, A12 and
    ''' A13 properties are plain accessors.
    ''' </summary>
    Private WithEvents m_A10_1ListBindSrc As BindingSource
    Public Property A10_1ListBindSrc() As BindingSource
        Get
            Return m_A10_1ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A10_1ListBindSrc = value
        End Set
    End Property

    Private WithEvents m_A10_2ListBindSrc As BindingSource
    Public Property A10_2ListBindSrc() As BindingSource
        Get
            Return m_A10_2ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A10_2ListBindSrc = value
        End Set
    End Property

    Public Property A10_3ListBindSrc() As BindingSource
        Get
            Return m_A10_3ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A10_3ListBindSrc = value
        End Set
    End Property

    Public Property A10_4ListBindSrc() As BindingSource
        Get
            Return m_A10_4ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A10_4ListBindSrc = value
        End Set
    End Property

    Public Property A10_5ListBindSrc() As BindingSource
        Get
            Return m_A10_5ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A10_5ListBindSrc = value
        End Set
    End Property

    Public Property A10_6ListBindSrc() As BindingSource
        Get
            Return m_A10_6ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A10_6ListBindSrc = value
        End Set
    End Property

    Public Property A11_1ListBindSrc() As BindingSource
        Get
            Return m_A11_1ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A11_1ListBindSrc = value
        End Set
    End Property

    Public Property A12_1ListBindSrc() As BindingSource
        Get
            Return m_A12_1ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A12_1ListBindSrc = value
        End Set
    End Property

    Public Property A13_1ListBindSrc() As BindingSource
        Get
            Return m_A13_1ListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_A13_1ListBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' The abatement, exemption and provisional-order accessors replace their reference without
    ''' attaching any handler.
    ''' </summary>
    Public Property ServiceAbatemantBindSrc() As BindingSource
        Get
            Return m_ServiceAbatemantBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ServiceAbatemantBindSrc = value
        End Set
    End Property

    Public Property ServiceExcemptionBindSrc() As BindingSource
        Get
            Return m_ServiceExcemptionBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ServiceExcemptionBindSrc = value
        End Set
    End Property

    Public Property ServiceProvisionalOrderBindSrc() As BindingSource
        Get
            Return m_ServiceProvisionalOrderBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ServiceProvisionalOrderBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' Provider and receiver sources are WithEvents, like the B1 and B2 ad valorem and specific
    ''' list sources that follow.
    ''' </summary>
    Private WithEvents m_ProviderBindSrc As BindingSource
    Public Property ProviderBindSrc() As BindingSource
        Get
            Return m_ProviderBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ProviderBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' This list feeds the B1 ad valorem rate section. GridB1AdvSetSize adjusts the height of the
    ''' grid that shows it.
    ''' </summary>
    Private WithEvents m_B1AdvaloremListBindSrc As BindingSource
    Public Property B1AdvaloremListBindSrc() As BindingSource
        Get
            Return m_B1AdvaloremListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_B1AdvaloremListBindSrc = value
        End Set
    End Property

    Private WithEvents m_B1SpecificListBindSrc As BindingSource
    Public Property B1SpecificListBindSrc() As BindingSource
        Get
            Return m_B1SpecificListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_B1SpecificListBindSrc = value
        End Set
    End Property

    Private WithEvents m_ReceiverBindSrc As BindingSource
    Public Property ReceiverBindSrc() As BindingSource
        Get
            Return m_ReceiverBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_ReceiverBindSrc = value
        End Set
    End Property

    Private WithEvents m_B2AdvaloremListBindSrc As BindingSource
    Public Property B2AdvaloremListBindSrc() As BindingSource
        Get
            Return m_B2AdvaloremListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_B2AdvaloremListBindSrc = value
        End Set
    End Property

    Private WithEvents m_B2SpecificListBindSrc As BindingSource
    Public Property B2SpecificListBindSrc() As BindingSource
        Get
            Return m_B2SpecificListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_B2SpecificListBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' The remaining part sources, from C through I, along with their challan and document lists,
    ''' are all declared WithEvents.
    ''' </summary>
    Private WithEvents m_PartCBindSrc As BindingSource
    Public Property PartCBindSrc() As BindingSource
        Get
            Return m_PartCBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartCBindSrc = value
        End Set
    End Property

    Private WithEvents m_CChallanListBindSrc As BindingSource
    Public Property CChallanListBindSrc() As BindingSource
        Get
            Return m_CChallanListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_CChallanListBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartDBindSrc As BindingSource
    Public Property PartDBindSrc() As BindingSource
        Get
            Return m_PartDBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartDBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartEBindSrc As BindingSource
    Public Property PartEBindSrc() As BindingSource
        Get
            Return m_PartEBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartEBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartFBindSrc As BindingSource
    Public Property PartFBindSrc() As BindingSource
        Get
            Return m_PartFBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartFBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartGBindSrc As BindingSource
    Public Property PartGBindSrc() As BindingSource
        Get
            Return m_PartGBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartGBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartHBindSrc As BindingSource
    Public Property PartHBindSrc() As BindingSource
        Get
            Return m_PartHBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartHBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' The H challan and H document lists are separate sources from the C challan list, so each is
    ''' reassigned independently.
    ''' </summary>
    Private WithEvents m_HChallanListBindSrc As BindingSource
    Public Property HChallanListBindSrc() As BindingSource
        Get
            Return m_HChallanListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_HChallanListBindSrc = value
        End Set
    End Property

    Private WithEvents m_HDocumentListBindSrc As BindingSource
    Public Property HDocumentListBindSrc() As BindingSource
        Get
            Return m_HDocumentListBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_HDocumentListBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartIBindSrc As BindingSource
    Public Property PartIBindSrc() As BindingSource
        Get
            Return m_PartIBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartIBindSrc = value
        End Set
    End Property

    Private WithEvents m_PartI1_1BindSrc As BindingSource
    Public Property PartI1_1BindSrc() As BindingSource
        Get
            Return m_PartI1_1BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI1_1BindSrc = value
        End Set
    End Property

    Private WithEvents m_PartI1_2BindSrc As BindingSource
    Public Property PartI1_2BindSrc() As BindingSource
        Get
            Return m_PartI1_2BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI1_2BindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' As with every property here, the setter performs no null check, so Nothing can be stored.
    ''' </summary>
    Private WithEvents m_PartI1_3BindSrc As BindingSource
    Public Property PartI1_3BindSrc() As BindingSource
        Get
            Return m_PartI1_3BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI1_3BindSrc = value
        End Set
    End Property

End Class
