''' <summary>
''' Bundles a DataView with column indexes for the ID, the searched column and the fill column, plus
''' a list of column indexes to hide. HideIDColumn keeps that list in step by adding or removing the
''' current IDColumnIndex, never adding it twice; changing IDColumnIndex later does not touch the
''' list. The constructor therefore stores the indexes before assigning HideIDColumn through the
''' property. For example, an ID index of 0 with hiding on yields HiddenIndices {0}, and setting
''' HideIDColumn to False afterwards removes the 0 again.
''' </summary>
Public Class clsCustomLukUpSource
    Private m_SourceDataView As System.Data.DataView
    Private m_IDColumnIndex As Integer
    Private m_HideIDColumn As Boolean
    Private m_FillColumnIndex As Integer
    Private m_HiddenIndices As New List(Of Integer)
    Private m_SearchColumnIndex As Integer
    Public Property SourceDataView() As System.Data.DataView
        Get
            Return m_SourceDataView
        End Get
        Set(ByVal value As System.Data.DataView)
            m_SourceDataView = value
        End Set
    End Property
    Public Property IDColumnIndex() As Integer
        Get
            Return m_IDColumnIndex
        End Get
        Set(ByVal value As Integer)
            m_IDColumnIndex = value
        End Set
    End Property
    Public Property HideIDColumn() As Boolean
        'Makesure IDColumn is not visible in grid
        Get
            Return m_HideIDColumn
        End Get
        Set(ByVal value As Boolean)
            m_HideIDColumn = value
            If m_HideIDColumn = False Then
                If m_HiddenIndices.Contains(m_IDColumnIndex) Then m_HiddenIndices.Remove(m_IDColumnIndex)
            Else
                If Not m_HiddenIndices.Contains(m_IDColumnIndex) Then m_HiddenIndices.Add(m_IDColumnIndex)
            End If
        End Set
    End Property
    Public Property FillColumnIndex() As Integer
        'Column Index to be filled into text box on Value_Changed
        Get
            Return m_FillColumnIndex
        End Get
        Set(ByVal value As Integer)
            m_FillColumnIndex = value
        End Set
    End Property
    Public Property HiddenIndices() As List(Of Integer)
        Get
            Return m_HiddenIndices
        End Get
        Set(ByVal value As List(Of Integer))
            m_HiddenIndices = value
        End Set
    End Property
    Public Property SearchColumnIndex() As Integer
        Get
            Return m_SearchColumnIndex
        End Get
        Set(ByVal value As Integer)
            m_SearchColumnIndex = value
        End Set
    End Property
    Sub New(ByVal pSourceDataView As System.Data.DataView, ByVal pIDColumnIndex As Integer, ByVal pSearchColumnIndex As Integer, ByVal pFillColumnIndex As Integer, ByVal pHideIDColumn As Boolean)
        m_HiddenIndices.Clear()
        m_SourceDataView = pSourceDataView
        m_IDColumnIndex = pIDColumnIndex
        m_FillColumnIndex = pFillColumnIndex
        m_SearchColumnIndex = pSearchColumnIndex
        HideIDColumn = pHideIDColumn
    End Sub
End Class
