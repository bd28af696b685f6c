' Stand-in for the ActiveX control Microsoft Hierarchical FlexGrid (AxMSHierarchicalFlexGridLib.AxMSHFlexGrid,
' MSHierarchicalFlexGridLib.SortSettings) that frmSearch uses: a Windows Forms control that keeps and shows
' its cells, with only the members and events frmSearch calls. Sizes are in twips, as in the ActiveX control.
Imports System.ComponentModel
Imports System.Globalization

Namespace Global.MSHierarchicalFlexGridLib

    Public Enum SortSettings
        flexSortGenericAscending = 1
    End Enum

End Namespace

Namespace Global.AxMSHierarchicalFlexGridLib

    Public Class DMSHFlexGridEvents_KeyDownEvent
        Public keyCode As Short
        Public shift As Short
        Public Sub New(ByVal keyCode As Short, ByVal shift As Short)
            Me.keyCode = keyCode
            Me.shift = shift
        End Sub
    End Class

    Public Class DMSHFlexGridEvents_KeyPressEvent
        Public keyAscii As Short
        Public Sub New(ByVal keyAscii As Short)
            Me.keyAscii = keyAscii
        End Sub
    End Class

    ''' <summary>Design-time properties of the grid as the form's resources hold them: "Rows=2; Cols=13; ...".</summary>
    <TypeConverter(GetType(FlexGridStateConverter))>
    Public Class FlexGridState
        Inherits System.Windows.Forms.AxHost.State
        Public ReadOnly Values As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Public Sub New(ByVal sText As String)
            MyBase.New(New IO.MemoryStream(), 1, False, Nothing)
            For Each sPair As String In sText.Split(";"c)
                Dim aPair() As String = sPair.Split("="c)
                If aPair.Length = 2 Then Values(aPair(0).Trim()) = CInt(aPair(1).Trim())
            Next
        End Sub
    End Class

    Public Class FlexGridStateConverter
        Inherits TypeConverter
        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function
        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is String Then Return New FlexGridState(CStr(value))
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    ''' <summary>The indexed properties; the get_/set_ method forms are in AxMSHFlexGrid.</summary>
    Public MustInherit Class AxMSHFlexGridBase
        Inherits System.Windows.Forms.Control

        Protected Class GridRow
            Public Cells() As String
            Public Bold() As Boolean
            Public Height As Integer
        End Class

        Protected m_Rows As New List(Of GridRow)
        Protected m_ColWidth As New List(Of Integer)
        Protected m_MergeCol As New List(Of Boolean)
        Protected m_ColAlignment As New List(Of Integer)
        Protected m_lDefaultHeight As Integer

        Public Property TextMatrix(ByVal Row As Integer, ByVal Col As Integer) As String
            Get
                Return m_Rows(Row).Cells(Col)
            End Get
            Set(ByVal value As String)
                m_Rows(Row).Cells(Col) = If(value, String.Empty)
                Repaint()
            End Set
        End Property

        ''' <summary>
        ''' The second argument is ignored. In the hierarchical grid it selects the band, while this
        ''' stub keeps one list of widths for the whole grid.
        ''' </summary>
        Public Property ColWidth(ByVal index As Integer, Optional ByVal number As Integer = 0) As Integer
            Get
                Return m_ColWidth(index)
            End Get
            Set(ByVal value As Integer)
                m_ColWidth(index) = Math.Max(0, value)
                Repaint()
            End Set
        End Property

        Public Property RowHeight(ByVal index As Integer) As Integer
            Get
                Return m_Rows(index).Height
            End Get
            Set(ByVal value As Integer)
                m_Rows(index).Height = Math.Max(0, value)
                Repaint()
            End Set
        End Property

        Public Property MergeCol(ByVal index As Integer) As Boolean
            Get
                Return m_MergeCol(index)
            End Get
            Set(ByVal value As Boolean)
                m_MergeCol(index) = value
                Repaint()
            End Set
        End Property

        Public Property ColAlignment(ByVal index As Integer) As Short
            Get
                Return CShort(m_ColAlignment(index))
            End Get
            Set(ByVal value As Short)
                m_ColAlignment(index) = value
                Repaint()
            End Set
        End Property

        Protected MustOverride Sub Repaint()

    End Class

    Public Class AxMSHFlexGrid
        Inherits AxMSHFlexGridBase
        Implements ISupportInitialize

        ''' <summary>
        ''' Twips are turned into pixels at a fixed 15 per pixel, which is 96 dots per inch. The
        ''' ActiveX control uses the screen's actual twips per pixel, so at other display settings
        ''' sizes and hit areas differ from it.
        ''' </summary>
        Private Const TWIPS As Integer = 15
        Private m_lRow, m_lCol, m_lColSel, m_lFixedRows, m_lFixedCols, m_lTopRow, m_lCellFontWidth As Integer
        Private m_bRedraw As Boolean = True
        Private m_oOcxState As System.Windows.Forms.AxHost.State
        Private WithEvents m_VScroll As New System.Windows.Forms.VScrollBar

        Public Event ClickEvent As EventHandler
        Public Event EnterCell As EventHandler
        Public Event LeaveCell As EventHandler
        Public Event Scroll As EventHandler
        Public Event KeyDownEvent(ByVal sender As Object, ByVal e As DMSHFlexGridEvents_KeyDownEvent)
        Public Event KeyPressEvent(ByVal sender As Object, ByVal e As DMSHFlexGridEvents_KeyPressEvent)

        Public Sub New()
            SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint Or System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer Or System.Windows.Forms.ControlStyles.UserPaint Or System.Windows.Forms.ControlStyles.Selectable, True)
            BackColor = System.Drawing.SystemColors.Window
            m_lDefaultHeight = (Font.Height + 4) * TWIPS
            m_VScroll.Dock = System.Windows.Forms.DockStyle.Right
            Controls.Add(m_VScroll)
            ' The ActiveX control's defaults: two rows and two columns, one of each fixed.
            m_lFixedRows = 1
            m_lFixedCols = 1
            Cols = 2
            Rows = 2
            m_lRow = 1
            m_lCol = 1
        End Sub

        ''' <summary>
        ''' Empty in this stub. The generated ActiveX wrapper inherits AxHost, whose BeginInit and
        ''' EndInit take part in setting up the hosted control.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState() As System.Windows.Forms.AxHost.State
            Get
                Return m_oOcxState
            End Get
            Set(ByVal value As System.Windows.Forms.AxHost.State)
                m_oOcxState = value
                ' Only a FlexGridState, parsed from the "Name=number" text, changes anything. Any
                ' other state is stored and ignored, whereas the ActiveX control restores all of
                ' its persisted properties from OcxState.
                If TypeOf value Is FlexGridState Then
                    Dim oValues As Dictionary(Of String, Integer) = DirectCast(value, FlexGridState).Values
                    If oValues.ContainsKey("Cols") Then Cols = oValues("Cols")
                    If oValues.ContainsKey("Rows") Then Rows = oValues("Rows")
                    If oValues.ContainsKey("FixedRows") Then m_lFixedRows = oValues("FixedRows")
                    If oValues.ContainsKey("FixedCols") Then m_lFixedCols = oValues("FixedCols")
                    m_lRow = Math.Min(m_lFixedRows, Rows - 1)
                    m_lCol = Math.Min(m_lFixedCols, Cols - 1)
                    Repaint()
                End If
            End Set
        End Property

        ''' <summary>
        ''' A plain stored value here: assigning a data source fills no cells. The ActiveX control
        ''' binds to it and shows its records.
        ''' </summary>
        Public Property DataSource() As Object

        Public Property Rows() As Integer
            Get
                Return m_Rows.Count
            End Get
            Set(ByVal value As Integer)
                While m_Rows.Count > value
                    m_Rows.RemoveAt(m_Rows.Count - 1)
                End While
                While m_Rows.Count < value
                    m_Rows.Add(NewRow())
                End While
                m_lRow = Math.Min(m_lRow, Math.Max(0, value - 1))
                Repaint()
            End Set
        End Property

        Public Property Cols() As Integer
            Get
                Return m_ColWidth.Count
            End Get
            Set(ByVal value As Integer)
                While m_ColWidth.Count > value
                    m_ColWidth.RemoveAt(m_ColWidth.Count - 1)
                    m_MergeCol.RemoveAt(m_MergeCol.Count - 1)
                    m_ColAlignment.RemoveAt(m_ColAlignment.Count - 1)
                End While
                While m_ColWidth.Count < value
                    m_ColWidth.Add(960)
                    m_MergeCol.Add(False)
                    m_ColAlignment.Add(0)
                End While
                For Each oRow As GridRow In m_Rows
                    ReDim Preserve oRow.Cells(value - 1)
                    ReDim Preserve oRow.Bold(value - 1)
                    For i As Integer = 0 To value - 1
                        If oRow.Cells(i) Is Nothing Then oRow.Cells(i) = String.Empty
                    Next
                Next
                m_lCol = Math.Min(m_lCol, Math.Max(0, value - 1))
                Repaint()
            End Set
        End Property

        ''' <summary>
        ''' Read only in this stub, and there is no FixedCols property at all; only OcxState sets
        ''' them. The ActiveX control lets both be assigned at run time.
        ''' </summary>
        Public ReadOnly Property FixedRows() As Integer
            Get
                Return m_lFixedRows
            End Get
        End Property

        Public Property Row() As Integer
            Get
                Return m_lRow
            End Get
            Set(ByVal value As Integer)
                ' No range check here: an index outside the grid simply becomes the current cell.
                ' The ActiveX control raises an error for an invalid row or column.
                MoveTo(value, m_lCol)
            End Set
        End Property

        Public Property Col() As Integer
            Get
                Return m_lCol
            End Get
            Set(ByVal value As Integer)
                MoveTo(m_lRow, value)
                m_lColSel = value
            End Set
        End Property

        Public Property ColSel() As Integer
            Get
                Return m_lColSel
            End Get
            Set(ByVal value As Integer)
                m_lColSel = value
            End Set
        End Property

        Public Property Redraw() As Boolean
            Get
                Return m_bRedraw
            End Get
            Set(ByVal value As Boolean)
                m_bRedraw = value
                Repaint()
            End Set
        End Property

        Public Overrides Property Text() As String
            Get
                If m_lRow >= m_Rows.Count OrElse m_lCol >= Cols Then Return String.Empty
                Return TextMatrix(m_lRow, m_lCol)
            End Get
            Set(ByVal value As String)
                TextMatrix(m_lRow, m_lCol) = value
            End Set
        End Property

        Public Property CellFontBold() As Boolean
            Get
                Return m_Rows(m_lRow).Bold(m_lCol)
            End Get
            Set(ByVal value As Boolean)
                m_Rows(m_lRow).Bold(m_lCol) = value
                Repaint()
            End Set
        End Property

        Public Property CellFontWidth() As Single
            Get
                Return m_lCellFontWidth
            End Get
            Set(ByVal value As Single)
                ' The value is only kept, rounded to a whole number. Painting never reads it, so
                ' unlike the ActiveX control it does not change the width of the cell's text.
                m_lCellFontWidth = CInt(value)
            End Set
        End Property

        Public ReadOnly Property CellLeft() As Integer
            Get
                Dim lLeft As Integer = 0
                For i As Integer = 0 To m_lCol - 1
                    lLeft += m_ColWidth(i)
                Next
                Return lLeft
            End Get
        End Property

        Public ReadOnly Property CellTop() As Integer
            Get
                Dim lTop As Integer = 0
                For i As Integer = 0 To m_lRow - 1
                    If i < m_lFixedRows OrElse i >= m_lTopRow Then lTop += m_Rows(i).Height
                Next
                Return lTop
            End Get
        End Property

        Public ReadOnly Property CellWidth() As Integer
            Get
                Return m_ColWidth(m_lCol)
            End Get
        End Property

        Public ReadOnly Property CellHeight() As Integer
            Get
                Return m_Rows(m_lRow).Height
            End Get
        End Property

        ''' <summary>Sorts the rows below the fixed ones by the columns Col to ColSel; numbers compare as numbers.</summary>
        Public WriteOnly Property Sort() As Short
            Set(ByVal value As Short)
                ' The assigned value is ignored, and every sort is generic ascending. The ActiveX
                ' control picks descending, numeric, string or custom sorting from the value.
                Dim lFrom As Integer = Math.Min(m_lCol, m_lColSel), lTo As Integer = Math.Max(m_lCol, m_lColSel)
                Dim oSorted As List(Of GridRow) = m_Rows.Skip(m_lFixedRows).ToList()
                Dim oComparer As Comparison(Of GridRow) = Function(a As GridRow, b As GridRow) As Integer
                                                              For i As Integer = lFrom To lTo
                                                                  Dim dA, dB As Double, lResult As Integer
                                                                  If Double.TryParse(a.Cells(i), dA) AndAlso Double.TryParse(b.Cells(i), dB) Then
                                                                      lResult = dA.CompareTo(dB)
                                                                  Else
                                                                      lResult = String.Compare(a.Cells(i), b.Cells(i), StringComparison.CurrentCulture)
                                                                  End If
                                                                  If lResult <> 0 Then Return lResult
                                                              Next
                                                              Return 0
                                                          End Function
                ' A stable sort, so rows with equal keys keep their order.
                oSorted = oSorted.Select(Function(r, i) New KeyValuePair(Of GridRow, Integer)(r, i)).ToList().
                    OrderBy(Function(p) p, Comparer(Of KeyValuePair(Of GridRow, Integer)).Create(Function(p, q) If(oComparer(p.Key, q.Key) <> 0, oComparer(p.Key, q.Key), p.Value.CompareTo(q.Value)))).
                    Select(Function(p) p.Key).ToList()
                m_Rows.RemoveRange(m_lFixedRows, oSorted.Count)
                m_Rows.AddRange(oSorted)
                Repaint()
            End Set
        End Property

        Public Shadows Function get_TextMatrix(ByVal Row As Integer, ByVal Col As Integer) As String
            Return TextMatrix(Row, Col)
        End Function

        Public Shadows Sub set_TextMatrix(ByVal Row As Integer, ByVal Col As Integer, ByVal value As String)
            TextMatrix(Row, Col) = value
        End Sub

        Public Shadows Function get_ColWidth(ByVal index As Integer, Optional ByVal number As Integer = 0) As Integer
            Return ColWidth(index)
        End Function

        Public Shadows Sub set_ColWidth(ByVal index As Integer, ByVal number As Integer, ByVal value As Integer)
            ColWidth(index) = value
        End Sub

        Public Shadows Function get_RowHeight(ByVal index As Integer) As Integer
            Return RowHeight(index)
        End Function

        Public Shadows Sub set_RowHeight(ByVal index As Integer, ByVal value As Integer)
            RowHeight(index) = value
        End Sub

        ''' <summary>Adds a row whose cells are the tab-separated parts of Item, at index or at the end.</summary>
        Public Sub AddItem(ByVal Item As String, Optional ByVal index As Object = Nothing)
            Dim oRow As GridRow = NewRow()
            Dim aParts() As String = If(Item, String.Empty).Split(ControlChars.Tab)
            For i As Integer = 0 To Math.Min(aParts.Length, Cols) - 1
                oRow.Cells(i) = aParts(i)
            Next
            If index Is Nothing Then m_Rows.Add(oRow) Else m_Rows.Insert(CInt(index), oRow)
            Repaint()
        End Sub

        Public Sub RemoveItem(ByVal index As Integer)
            m_Rows.RemoveAt(index)
            If m_lRow >= m_Rows.Count Then m_lRow = m_Rows.Count - 1
            Repaint()
        End Sub

        Private Function NewRow() As GridRow
            Dim oRow As New GridRow
            ReDim oRow.Cells(Math.Max(Cols, 1) - 1)
            ReDim oRow.Bold(Math.Max(Cols, 1) - 1)
            For i As Integer = 0 To oRow.Cells.Length - 1
                oRow.Cells(i) = String.Empty
            Next
            oRow.Height = If(m_Rows.Count > 0, m_Rows(0).Height, m_lDefaultHeight)
            Return oRow
        End Function

        ''' <summary>Makes (Row, Col) the current cell; LeaveCell and EnterCell fire when it changes.</summary>
        Private Sub MoveTo(ByVal lRow As Integer, ByVal lCol As Integer)
            If lRow = m_lRow AndAlso lCol = m_lCol Then Return
            RaiseEvent LeaveCell(Me, EventArgs.Empty)
            m_lRow = lRow
            m_lCol = lCol
            RaiseEvent EnterCell(Me, EventArgs.Empty)
            Repaint()
        End Sub

        Protected Overrides Sub Repaint()
            If m_bRedraw Then
                UpdateScroll()
                Invalidate()
            End If
        End Sub

        Private Function Px(ByVal lTwips As Integer) As Integer
            Return lTwips \ TWIPS
        End Function

        Private Sub UpdateScroll()
            Dim lVisible As Integer = 0, lHeight As Integer = 0
            For i As Integer = 0 To m_lFixedRows - 1
                If i < m_Rows.Count Then lHeight += Px(m_Rows(i).Height)
            Next
            For i As Integer = m_Rows.Count - 1 To m_lFixedRows Step -1
                lHeight += Px(m_Rows(i).Height)
                If lHeight > ClientSize.Height Then Exit For
                lVisible += 1
            Next
            Dim lScrollRows As Integer = Math.Max(0, m_Rows.Count - m_lFixedRows - lVisible)
            m_VScroll.Maximum = lScrollRows + 9
            m_VScroll.LargeChange = 10
            m_VScroll.Visible = lScrollRows > 0
            If m_lTopRow - m_lFixedRows > lScrollRows Then m_lTopRow = m_lFixedRows + lScrollRows
            If m_lTopRow < m_lFixedRows Then m_lTopRow = m_lFixedRows
            m_VScroll.Value = m_lTopRow - m_lFixedRows
        End Sub

        Private Sub m_VScroll_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles m_VScroll.Scroll
            If m_lTopRow <> m_lFixedRows + e.NewValue Then
                m_lTopRow = m_lFixedRows + e.NewValue
                Invalidate()
                RaiseEvent Scroll(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If m_VScroll.Visible Then
                Dim lValue As Integer = Math.Max(0, Math.Min(m_VScroll.Maximum - m_VScroll.LargeChange + 1, m_VScroll.Value - Math.Sign(e.Delta) * 3))
                m_VScroll_Scroll(m_VScroll, New System.Windows.Forms.ScrollEventArgs(System.Windows.Forms.ScrollEventType.ThumbPosition, lValue))
                m_VScroll.Value = lValue
            End If
        End Sub

        ''' <summary>The rows in the order they are drawn, with their top in pixels.</summary>
        Private Iterator Function VisibleRows() As IEnumerable(Of KeyValuePair(Of Integer, Integer))
            Dim lTop As Integer = 0
            For i As Integer = 0 To m_Rows.Count - 1
                If i >= m_lFixedRows AndAlso i < m_lTopRow Then Continue For
                If lTop > ClientSize.Height Then Exit For
                Yield New KeyValuePair(Of Integer, Integer)(i, lTop)
                lTop += Px(m_Rows(i).Height)
            Next
        End Function

        ''' <summary>A merged cell repeats the text of the cell above it, and so do the merged cells to its left.</summary>
        Private Function IsMerged(ByVal lRow As Integer, ByVal lCol As Integer) As Boolean
            ' Merging here depends on MergeCol alone. The ActiveX control merges no cells unless
            ' its MergeCells property is also set, and this stub has no such property.
            If lRow <= m_lFixedRows OrElse Not m_MergeCol(lCol) Then Return False
            For i As Integer = 0 To lCol
                If m_MergeCol(i) AndAlso m_Rows(lRow).Cells(i) <> m_Rows(lRow - 1).Cells(i) Then Return False
            Next
            Return True
        End Function

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            Dim g As System.Drawing.Graphics = e.Graphics
            Using oBold As New System.Drawing.Font(Font, System.Drawing.FontStyle.Bold), oLine As New System.Drawing.Pen(System.Drawing.SystemColors.ControlDark)
                For Each oPos As KeyValuePair(Of Integer, Integer) In VisibleRows()
                    Dim lRow As Integer = oPos.Key, lHeight As Integer = Px(m_Rows(lRow).Height)
                    If lHeight = 0 Then Continue For
                    Dim lLeft As Integer = 0
                    For lCol As Integer = 0 To Cols - 1
                        Dim lWidth As Integer = Px(m_ColWidth(lCol))
                        If lWidth = 0 Then Continue For
                        Dim oRect As New System.Drawing.Rectangle(lLeft, oPos.Value, lWidth, lHeight)
                        Dim bFixed As Boolean = lRow < m_lFixedRows OrElse lCol < m_lFixedCols
                        Dim bMerged As Boolean = IsMerged(lRow, lCol)
                        If bFixed Then
                            g.FillRectangle(System.Drawing.SystemBrushes.Control, oRect)
                        ElseIf lRow = m_lRow AndAlso lCol = m_lCol Then
                            g.FillRectangle(System.Drawing.SystemBrushes.Highlight, oRect)
                        End If
                        If Not bMerged Then
                            Dim eFlags As System.Windows.Forms.TextFormatFlags = System.Windows.Forms.TextFormatFlags.VerticalCenter Or System.Windows.Forms.TextFormatFlags.SingleLine Or System.Windows.Forms.TextFormatFlags.EndEllipsis
                            Select Case m_ColAlignment(lCol)
                                ' Top and bottom alignments (0, 3, 6 and 2, 5, 8) are all drawn
                                ' vertically centred. Alignment 9, flexAlignGeneral, which the
                                ' ActiveX control uses to put text left and numbers right, falls
                                ' through to left here.
                                Case 3, 4, 5 : eFlags = eFlags Or System.Windows.Forms.TextFormatFlags.HorizontalCenter
                                Case 6, 7, 8 : eFlags = eFlags Or System.Windows.Forms.TextFormatFlags.Right
                            End Select
                            Dim oColor As System.Drawing.Color = If(Not bFixed AndAlso lRow = m_lRow AndAlso lCol = m_lCol, System.Drawing.SystemColors.HighlightText, ForeColor)
                            System.Windows.Forms.TextRenderer.DrawText(g, m_Rows(lRow).Cells(lCol), If(m_Rows(lRow).Bold(lCol), oBold, Font), oRect, oColor, eFlags)
                            g.DrawLine(oLine, oRect.Left, oRect.Top, oRect.Right, oRect.Top)
                        End If
                        g.DrawLine(oLine, oRect.Right - 1, oRect.Top, oRect.Right - 1, oRect.Bottom)
                        lLeft += lWidth
                    Next
                Next
            End Using
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Repaint()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim lHitRow As Integer = -1, lHitCol As Integer = -1, lLeft As Integer = 0
            For Each oPos As KeyValuePair(Of Integer, Integer) In VisibleRows()
                If e.Y >= oPos.Value AndAlso e.Y < oPos.Value + Px(m_Rows(oPos.Key).Height) Then lHitRow = oPos.Key
            Next
            For lCol As Integer = 0 To Cols - 1
                If e.X >= lLeft AndAlso e.X < lLeft + Px(m_ColWidth(lCol)) Then lHitCol = lCol
                lLeft += Px(m_ColWidth(lCol))
            Next
            If lHitRow >= m_lFixedRows AndAlso lHitCol >= m_lFixedCols Then MoveTo(lHitRow, lHitCol)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, e)
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
            Select Case keyData And System.Windows.Forms.Keys.KeyCode
                Case System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Home, System.Windows.Forms.Keys.End, System.Windows.Forms.Keys.PageUp, System.Windows.Forms.Keys.PageDown, System.Windows.Forms.Keys.Enter
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        ''' <summary>KeyDownEvent fires first; then the arrow keys move the current cell over the visible rows and columns.</summary>
        Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
            MyBase.OnKeyDown(e)
            RaiseEvent KeyDownEvent(Me, New DMSHFlexGridEvents_KeyDownEvent(CShort(e.KeyCode), CShort(CInt(e.Modifiers) \ &H10000)))
            If e.Alt Then Return
            Dim lRow As Integer = m_lRow, lCol As Integer = m_lCol
            Select Case e.KeyCode
                Case System.Windows.Forms.Keys.Up : lRow = NextVisible(lRow, -1, True)
                Case System.Windows.Forms.Keys.Down : lRow = NextVisible(lRow, 1, True)
                Case System.Windows.Forms.Keys.Left : lCol = NextVisible(lCol, -1, False)
                Case System.Windows.Forms.Keys.Right : lCol = NextVisible(lCol, 1, False)
                ' Home, End, PageUp and PageDown pass IsInputKey but end here without moving the
                ' current cell, while the ActiveX control navigates with them.
                Case Else : Return
            End Select
            MoveTo(lRow, lCol)
            If m_lRow < m_lTopRow Then
                m_lTopRow = m_lRow
            Else
                While m_lTopRow < m_lRow AndAlso Not VisibleRows().Any(Function(p) p.Key = m_lRow AndAlso p.Value + Px(m_Rows(m_lRow).Height) <= ClientSize.Height)
                    m_lTopRow += 1
                End While
            End If
            Repaint()
            e.Handled = True
        End Sub

        Private Function NextVisible(ByVal lFrom As Integer, ByVal lStep As Integer, ByVal bRow As Boolean) As Integer
            Dim i As Integer = lFrom + lStep
            While i >= If(bRow, m_lFixedRows, m_lFixedCols) AndAlso i < If(bRow, Rows, Cols)
                If If(bRow, m_Rows(i).Height, m_ColWidth(i)) > 0 Then Return i
                i += lStep
            End While
            Return lFrom
        End Function

        ''' <summary>KeyPressEvent carries the key's ANSI code, as the ActiveX control's KeyAscii does (Asc, not AscW).</summary>
        Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            RaiseEvent KeyPressEvent(Me, New DMSHFlexGridEvents_KeyPressEvent(CShort(Asc(e.KeyChar))))
        End Sub

    End Class

End Namespace
