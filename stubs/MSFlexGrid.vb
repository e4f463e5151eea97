' Stand-in for the MSFlexGrid ActiveX control (AxMSFlexGridLib.AxMSFlexGrid, MSFLXGRD.OCX), which
' needs Windows and COM. It is a DataGridView that speaks the FlexGrid's members: row 0 is the
' fixed header row, Row and Col name the current cell that Text and CellBackColor read and
' write, and FormatString sets the columns ("<a|^b|>c") and, after a ";", the number of rows.
Imports System.ComponentModel

Namespace AxMSFlexGridLib

    Public Class AxMSFlexGrid
        Inherits DataGridView

        Private intRow As Integer
        Private intCol As Integer
        Private objHeaderData As Object
        ''' <summary>
        ''' Setting this field has no effect here, unlike the FlexGrid, where False stops the grid
        ''' repainting until it is set back to True.
        ''' </summary>
        Public Redraw As Boolean = True
        Public OcxState As AxHost.State
        Public ContainingControl As ContainerControl

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.CellSelect
            DefaultCellStyle.WrapMode = DataGridViewTriState.True
            AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            ' Column 0 is an ordinary column here; the FlexGrid also starts with two columns and
            ' two rows, but it keeps its first column fixed.
            ColumnCount = 2
            RowCount = 1
        End Sub

        ''' <summary>A cell the user picks becomes the current Row and Col.</summary>
        Protected Overrides Sub OnCellClick(ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                intRow = e.RowIndex + 1
                intCol = e.ColumnIndex
            End If
            MyBase.OnCellClick(e)
        End Sub

        Public Shadows Property Rows() As Integer
            Get
                Return MyBase.Rows.Count + 1
            End Get
            Set(ByVal Value As Integer)
                RowCount = Math.Max(Value - 1, 0)
                If intRow >= Value Then intRow = Value - 1
            End Set
        End Property

        Public Property Cols() As Integer
            Get
                Return ColumnCount
            End Get
            Set(ByVal Value As Integer)
                ColumnCount = Value
                If intCol >= Value Then intCol = Value - 1
            End Set
        End Property

        Public Property Row() As Integer
            Get
                Return intRow
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value >= Rows Then Throw New ArgumentOutOfRangeException("Row")
                intRow = Value
            End Set
        End Property

        Public Property Col() As Integer
            Get
                Return intCol
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value >= Cols Then Throw New ArgumentOutOfRangeException("Col")
                intCol = Value
            End Set
        End Property

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public Overrides Property Text() As String
            Get
                If intRow = 0 Then Return Columns(intCol).HeaderText
                Return CStr(If(MyBase.Rows(intRow - 1).Cells(intCol).Value, ""))
            End Get
            Set(ByVal Value As String)
                If intRow = 0 Then
                    Columns(intCol).HeaderText = Value
                Else
                    MyBase.Rows(intRow - 1).Cells(intCol).Value = Value
                End If
            End Set
        End Property

        Public Property CellBackColor() As Color
            Get
                If intRow = 0 Then Return Columns(intCol).HeaderCell.Style.BackColor
                Return MyBase.Rows(intRow - 1).Cells(intCol).Style.BackColor
            End Get
            Set(ByVal Value As Color)
                If intRow = 0 Then
                    Columns(intCol).HeaderCell.Style.BackColor = Value
                Else
                    MyBase.Rows(intRow - 1).Cells(intCol).Style.BackColor = Value
                End If
            End Set
        End Property

        Public Property FormatString() As String
            Get
                Dim strCols As New List(Of String)
                For Each dgc As DataGridViewColumn In Columns
                    strCols.Add(dgc.HeaderText)
                Next
                Return String.Join("|", strCols.ToArray())
            End Get
            Set(ByVal Value As String)
                Dim strParts() As String = Value.Split(";"c)
                Dim strCols() As String = strParts(0).Split("|"c)
                ColumnCount = strCols.Length
                For i As Integer = 0 To strCols.Length - 1
                    Dim strCol As String = strCols(i)
                    Dim dca As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft
                    If strCol.StartsWith("^") Then dca = DataGridViewContentAlignment.MiddleCenter
                    If strCol.StartsWith(">") Then dca = DataGridViewContentAlignment.MiddleRight
                    Columns(i).HeaderText = strCol.TrimStart("<"c, "^"c, ">"c)
                    Columns(i).DefaultCellStyle.Alignment = dca
                    Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Next
                If strParts.Length > 1 Then Rows = strParts(1).Split("|"c).Length
                If intCol >= ColumnCount Then intCol = 0
            End Set
        End Property

        ''' <summary>Empties every cell; the numbers of rows and columns stay.</summary>
        Public Sub Clear()
            ' Header texts in row 0 stay as they are, whereas the FlexGrid's Clear empties the
            ' fixed cells too.
            For Each dgr As DataGridViewRow In MyBase.Rows
                For Each dgc As DataGridViewCell In dgr.Cells
                    dgc.Value = Nothing
                    dgc.Style.BackColor = Color.Empty
                Next
            Next
        End Sub

        ''' <summary>Adds a row of tab-separated cells at the end, or at row intIndex.</summary>
        Public Sub AddItem(ByVal strItem As String, Optional ByVal intIndex As Object = Nothing)
            Dim strCells() As String = strItem.Split(ControlChars.Tab)
            Dim intAt As Integer = MyBase.Rows.Count
            If intIndex IsNot Nothing Then intAt = CInt(intIndex) - 1
            If intAt < 0 Or intAt > MyBase.Rows.Count Then Throw New ArgumentOutOfRangeException("intIndex")
            MyBase.Rows.Insert(intAt, 1)
            For i As Integer = 0 To Math.Min(strCells.Length, ColumnCount) - 1
                MyBase.Rows(intAt).Cells(i).Value = strCells(i)
            Next
        End Sub

        ''' <summary>A value kept beside each row, the header row 0 included.</summary>
        Public Property RowData(ByVal intIndex As Integer) As Object
            Get
                If intIndex = 0 Then Return objHeaderData
                Return MyBase.Rows(intIndex - 1).Tag
            End Get
            Set(ByVal Value As Object)
                If intIndex = 0 Then
                    objHeaderData = Value
                Else
                    MyBase.Rows(intIndex - 1).Tag = Value
                End If
            End Set
        End Property
    End Class

End Namespace
