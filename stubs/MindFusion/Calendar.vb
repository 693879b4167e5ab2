' Stand-in for the commercial MindFusion scheduling calendar control (MindFusion.Scheduling.WinForms):
' draws a column per resource and day with half-hour rows and the schedule's appointments in them,
' and raises the item and date events on the user's clicks, edge drags and the Delete key.
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Globalization

Namespace Scheduling.WinForms

    Public Enum CalendarView
        ''' <summary>One column per resource for the calendar's Date.</summary>
        Timetable
        ''' <summary>Monday to Friday of the week of Date, per resource.</summary>
        WorkWeek
    End Enum

    Public Enum GroupType
        None
        GroupByResources
        Resources
    End Enum

    Public Enum ThemeType
        Classic
        Yellow
    End Enum

    Public Class ItemMouseEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property Item As Appointment
        Public Sub New(item As Appointment, e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.Item = item
        End Sub
    End Class

    ''' <summary>A click on a time cell: the cell's resource (Nothing when not grouped) and start time.</summary>
    Public Class ResourceDateEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property Resource As Resource
        Public ReadOnly Property [Date] As Date
        Public Sub New(resource As Resource, [date] As Date, e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.Resource = resource
            Me.Date = [date]
        End Sub
    End Class

    Public Class ItemModifiedEventArgs
        Inherits Common.ItemEventArgs
        Public ReadOnly Property OldStartTime As Date
        Public ReadOnly Property OldEndTime As Date
        Public Sub New(item As Appointment, oldStartTime As Date, oldEndTime As Date)
            MyBase.New(item)
            Me.OldStartTime = oldStartTime
            Me.OldEndTime = oldEndTime
        End Sub
    End Class

    ''' <summary>Set Confirm to False to keep the item.</summary>
    Public Class ItemConfirmEventArgs
        Inherits Common.ItemEventArgs
        Public Property Confirm As Boolean = True
        Public Sub New(item As Appointment)
            MyBase.New(item)
        End Sub
    End Class

    Public Class ItemSettings
        Public Property Style As Style
    End Class

    Public Class TimetableSettings
        ''' <summary>Cells outside work time.</summary>
        Public Property Style As Style
        Public Property WorkTimeCellStyle As Style
        Public Property WorkTimeStartHour As Integer = 9
        Public Property WorkTimeEndHour As Integer = 17
        ''' <summary>Resource columns shown at once; more are reached with the scroll bar.</summary>
        Public Property VisibleColumns As Integer = 1
    End Class

    Public Class Selection
        Public Property SelectedElementsStyle As Style
    End Class

    Public Class Calendar
        Inherits Control
        Implements ISupportInitialize

        Private Class Col
            Public Resource As Resource
            Public Day As Date
            Public Rect As RectangleF
        End Class

        Private Const TimeWidth As Integer = 48, Slots As Integer = 48
        ' header, cell outside work time, work-time cell, item, lines
        Private Shared ReadOnly Palettes As New Dictionary(Of ThemeType, Color()) From {
            {ThemeType.Classic, {SystemColors.Control, Color.FromArgb(232, 232, 232), SystemColors.Window, Color.LightSteelBlue, Color.Silver}},
            {ThemeType.Yellow, {Color.FromArgb(255, 236, 160), Color.FromArgb(255, 246, 212), Color.FromArgb(255, 255, 240), Color.FromArgb(255, 214, 110), Color.FromArgb(214, 190, 110)}}}

        Private ReadOnly _Scroll As New HScrollBar With {.Dock = DockStyle.Bottom, .Visible = False, .LargeChange = 1, .Maximum = 0}
        Private ReadOnly _Tip As New ToolTip
        Private _Date As Date = Today
        Private _Format As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
        Private _Selected, _Drag, _TipItem As Appointment
        Private _DragCol As Col
        Private _DragEdge As Integer, _DragFrom, _OldStart, _OldEnd As Date

        ''' <summary>The stand-in has no in-place text editor; items are edited through the caller's dialogs.</summary>
        Public Property AllowInplaceEdit As Boolean
        Public Property CurrentView As CalendarView
        ''' <summary>
        ''' Only stored here: the days shown come from Date alone (one day, or Monday to Friday in
        ''' WorkWeek), whereas in MindFusion's Calendar, Date and EndDate together set the range of
        ''' days the Timetable view shows.
        ''' </summary>
        Public Property EndDate As Date
        Public Property GroupType As GroupType
        Public Property Theme As ThemeType
        Public Property TextRendering As TextRenderingHint = TextRenderingHint.SystemDefault
        Public Property ShowToolTips As Boolean
        ''' <summary>%h is replaced by the item's HeaderText, %d by its DescriptionText.</summary>
        Public Property ItemTooltipFormat As String = "%h"
        Public ReadOnly Property ItemSettings As New ItemSettings
        Public ReadOnly Property TimetableSettings As New TimetableSettings
        Public ReadOnly Property Selection As New Selection
        Public ReadOnly Property Resources As New ResourceCollection
        Public ReadOnly Property Schedule As New Schedule

        Public Event ItemClick As EventHandler(Of ItemMouseEventArgs)
        Public Event ItemModified As EventHandler(Of ItemModifiedEventArgs)
        Public Event ItemDeleting As EventHandler(Of ItemConfirmEventArgs)
        Public Event DateClick As EventHandler(Of ResourceDateEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.UserPaint, True)
            Controls.Add(_Scroll)
            AddHandler _Scroll.ValueChanged, Sub(s, e) Invalidate()
            AddHandler Resources.CollectionChanged, Sub(s, e) Invalidate()
            AddHandler Schedule.Items.CollectionChanged, AddressOf Items_CollectionChanged
        End Sub

        Public Property [Date] As Date
            Get
                Return _Date
            End Get
            Set(value As Date)
                _Date = value
                Invalidate()
            End Set
        End Property

        Public Property DateTimeFormat As DateTimeFormatInfo
            Get
                Return _Format
            End Get
            Set(value As DateTimeFormatInfo)
                If value IsNot Nothing Then _Format = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
            Invalidate()
        End Sub

        ''' <summary>Ends a drag begun by a mouse press and puts the item's times back.</summary>
        Public Sub ResetDrag()
            If _Drag Is Nothing Then Return
            _Drag.StartTime = _OldStart
            _Drag.EndTime = _OldEnd
            _Drag = Nothing
            Invalidate()
        End Sub

        Private Sub Items_CollectionChanged(sender As Object, e As EventArgs)
            If Not Schedule.Items.Contains(_Selected) Then _Selected = Nothing
            Invalidate()
        End Sub

#Region " Layout "
        Private ReadOnly Property Grouped As Boolean
            Get
                Return GroupType <> GroupType.None AndAlso Resources.Count > 0
            End Get
        End Property

        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return If(Grouped, 2, 1) * (FontHeight + 4)
            End Get
        End Property

        Private ReadOnly Property SlotHeight As Single
            Get
                Return Math.Max(6.0F, (ClientSize.Height - HeaderHeight - If(_Scroll.Visible, _Scroll.Height, 0)) / CSng(Slots))
            End Get
        End Property

        Private Function Days() As List(Of Date)
            If CurrentView = CalendarView.WorkWeek Then
                Dim monday As Date = _Date.Date.AddDays(-((_Date.DayOfWeek + 6) Mod 7))
                Return Enumerable.Range(0, 5).Select(Function(i) monday.AddDays(i)).ToList()
            End If
            Return New List(Of Date) From {_Date.Date}
        End Function

        ''' <summary>The columns on screen: the visible resources (from the scroll position), each split into the view's days.</summary>
        Private Function Columns() As List(Of Col)
            Dim dayList = Days()
            Dim groups As IList(Of Resource) = If(Grouped, Resources, New Resource() {Nothing})
            Dim shown As Integer = If(Grouped, Math.Max(1, Math.Min(TimetableSettings.VisibleColumns, groups.Count)), 1)
            Dim pages As Integer = groups.Count - shown
            If _Scroll.Maximum <> pages Then _Scroll.Maximum = pages
            If _Scroll.Visible <> (pages > 0) Then _Scroll.Visible = pages > 0
            Dim first As Integer = Math.Min(_Scroll.Value, pages)
            Dim w As Single = (ClientSize.Width - TimeWidth) / CSng(shown * dayList.Count)
            Dim body As Single = SlotHeight * Slots
            Dim list As New List(Of Col)
            For g As Integer = 0 To shown - 1
                For d As Integer = 0 To dayList.Count - 1
                    list.Add(New Col With {.Resource = groups(first + g), .Day = dayList(d),
                        .Rect = New RectangleF(TimeWidth + (g * dayList.Count + d) * w, HeaderHeight, w, body)})
                Next
            Next
            Return list
        End Function

        Private Function YOf(c As Col, t As Date) As Single
            Return c.Rect.Top + CSng((t - c.Day).TotalMinutes / 30) * SlotHeight
        End Function

        ''' <summary>The half-hour boundary nearest to y.</summary>
        Private Function TimeAt(c As Col, y As Integer) As Date
            Dim slot As Double = Math.Max(0, Math.Min(Slots, Math.Round((y - c.Rect.Top) / SlotHeight)))
            Return c.Day.AddMinutes(slot * 30)
        End Function

        Private Function ColumnAt(p As Point) As Col
            Return Columns().FirstOrDefault(Function(c) c.Rect.Contains(p))
        End Function

        Private Function ItemRect(item As Appointment, c As Col) As RectangleF
            If c.Resource IsNot Nothing AndAlso Not item.Resources.Contains(c.Resource) Then Return RectangleF.Empty
            Dim s As Date = If(item.AllDayEvent, item.StartTime.Date, item.StartTime)
            Dim e As Date = If(item.AllDayEvent, item.StartTime.Date.AddDays(1), item.EndTime)
            If e <= c.Day OrElse s >= c.Day.AddDays(1) Then Return RectangleF.Empty
            Dim y1 As Single = YOf(c, If(s < c.Day, c.Day, s)), y2 As Single = YOf(c, If(e > c.Day.AddDays(1), c.Day.AddDays(1), e))
            Return New RectangleF(c.Rect.X + 2, y1, c.Rect.Width - 5, Math.Max(y2 - y1, 4))
        End Function

        Private Function HitItem(p As Point) As (Item As Appointment, Rect As RectangleF, Column As Col)
            For Each c In Columns()
                For i As Integer = Schedule.Items.Count - 1 To 0 Step -1
                    Dim r = ItemRect(Schedule.Items(i), c)
                    If r.Contains(p) Then Return (Schedule.Items(i), r, c)
                Next
            Next
            Return (Nothing, RectangleF.Empty, Nothing)
        End Function

        ''' <summary>-1 on an item's top edge, 1 on its bottom edge, else 0.</summary>
        Private Shared Function EdgeAt(r As RectangleF, y As Integer) As Integer
            If y >= r.Bottom - 4 Then Return 1
            If y <= r.Top + 4 Then Return -1
            Return 0
        End Function
#End Region

#Region " Drawing "
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, p = Palettes(Theme), slotH = SlotHeight, cols = Columns()
            g.TextRenderingHint = TextRendering
            g.Clear(p(0))
            Using off As New SolidBrush(p(1)), work As New SolidBrush(p(2)), itemBack As New SolidBrush(p(3)),
                  line As New Pen(p(4)), hourLine As New Pen(ControlPaint.Dark(p(4))), bold As New Font(Font, FontStyle.Bold)
                Dim rowH As Integer = FontHeight + 4
                For h As Integer = 0 To 23
                    Dim y As Single = HeaderHeight + h * 2 * slotH
                    g.DrawLine(hourLine, 0, y, TimeWidth, y)
                    g.DrawString(New Date(1, 1, 1, h, 0, 0).ToString(_Format.ShortTimePattern, _Format), Font, Brushes.Black, 2, y)
                Next
                For Each c In cols
                    For s As Integer = 0 To Slots - 1
                        Dim r As New RectangleF(c.Rect.X, c.Rect.Y + s * slotH, c.Rect.Width, slotH)
                        g.FillRectangle(CellBrush(c, s \ 2, off, work), r)
                        g.DrawLine(If(s Mod 2 = 0, hourLine, line), r.Left, r.Top, r.Right, r.Top)
                    Next
                    g.DrawLine(hourLine, c.Rect.Right - 1, 0, c.Rect.Right - 1, c.Rect.Bottom)
                    Dim dayRect As New RectangleF(c.Rect.X, HeaderHeight - rowH, c.Rect.Width, rowH)
                    Dim dayText As String = c.Day.ToString("ddd " & _Format.ShortDatePattern, _Format)
                    If g.MeasureString(dayText, Font).Width > c.Rect.Width Then dayText = c.Day.ToString("ddd d", _Format)
                    DrawCentred(g, dayText, Font, dayRect)
                Next
                If Grouped Then
                    For Each grp In cols.GroupBy(Function(c) c.Resource)
                        Dim r As New RectangleF(grp.First.Rect.X, 0, grp.Last.Rect.Right - grp.First.Rect.X, rowH)
                        DrawCentred(g, grp.Key.Name, bold, r)
                        g.DrawLine(hourLine, r.Left, r.Bottom, r.Right, r.Bottom)
                    Next
                End If
                For Each c In cols
                    For Each item In Schedule.Items
                        Dim r = ItemRect(item, c)
                        If Not r.IsEmpty Then DrawItem(g, item, r, itemBack)
                    Next
                Next
            End Using
        End Sub

        Private Function CellBrush(c As Col, hour As Integer, off As Brush, work As Brush) As Brush
            If c.Resource?.CustomBrushes.SecondaryBrush IsNot Nothing Then Return c.Resource.CustomBrushes.SecondaryBrush
            With TimetableSettings
                If hour >= .WorkTimeStartHour AndAlso hour < .WorkTimeEndHour Then Return If(.WorkTimeCellStyle?.Brush, work)
                Return If(.Style?.Brush, off)
            End With
        End Function

        Private Sub DrawItem(g As Graphics, item As Appointment, r As RectangleF, itemBack As Brush)
            g.FillRectangle(If(item.Style?.Brush, If(ItemSettings.Style?.Brush, itemBack)), r)
            Dim selected As Boolean = item Is _Selected
            Using border As New Pen(If(selected, If(Selection.SelectedElementsStyle?.Brush, SystemBrushes.Highlight), Brushes.Black), If(selected, 2, 1))
                g.DrawRectangle(border, r.X, r.Y, r.Width, r.Height)
            End Using
            Dim textRect = RectangleF.Inflate(r, -2, -1)
            If item.Style?.Image IsNot Nothing Then
                Dim side As Single = Math.Min(16, r.Height - 4)
                g.DrawImage(item.Style.Image, r.X + 2, r.Y + 2, side, side)
                textRect = New RectangleF(textRect.X + side + 2, textRect.Y, textRect.Width - side - 2, textRect.Height)
            End If
            Dim text As String = If(String.IsNullOrEmpty(item.HeaderText), item.Subject, item.HeaderText)
            If Not String.IsNullOrEmpty(item.DescriptionText) Then text &= vbLf & item.DescriptionText
            g.DrawString(text, Font, Brushes.Black, textRect)
        End Sub

        Private Shared Sub DrawCentred(g As Graphics, text As String, font As Font, r As RectangleF)
            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                g.DrawString(text, font, Brushes.Black, r, f)
            End Using
        End Sub
#End Region

#Region " Mouse and keys "
        ''' <summary>
        ''' On an item: selects it, begins a drag of its top or bottom edge (or of the whole item when
        ''' it allows moving) unless locked, and raises ItemClick. On a time cell: raises DateClick.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim hit = HitItem(e.Location)
            If hit.Item IsNot Nothing Then
                _Selected = hit.Item
                If e.Button = MouseButtons.Left AndAlso Not hit.Item.Locked Then
                    _DragEdge = EdgeAt(hit.Rect, e.Y)
                    If _DragEdge <> 0 OrElse hit.Item.AllowMove Then
                        _Drag = hit.Item : _DragCol = hit.Column
                        _OldStart = hit.Item.StartTime : _OldEnd = hit.Item.EndTime
                        _DragFrom = TimeAt(hit.Column, e.Y)
                    End If
                End If
                Invalidate()
                RaiseEvent ItemClick(Me, New ItemMouseEventArgs(hit.Item, e))
                Return
            End If
            _Selected = Nothing
            Invalidate()
            Dim c = ColumnAt(e.Location)
            If c Is Nothing Then Return
            Dim slot As Integer = Math.Min(Slots - 1, CInt(Math.Floor((e.Y - c.Rect.Top) / SlotHeight)))
            RaiseEvent DateClick(Me, New ResourceDateEventArgs(c.Resource, c.Day.AddMinutes(slot * 30), e))
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _Drag IsNot Nothing Then
                Dim t As Date = TimeAt(_DragCol, e.Y)
                Select Case _DragEdge
                    Case -1 : _Drag.StartTime = If(t < _Drag.EndTime.AddMinutes(-30), t, _Drag.EndTime.AddMinutes(-30))
                    Case 1 : _Drag.EndTime = If(t > _Drag.StartTime.AddMinutes(30), t, _Drag.StartTime.AddMinutes(30))
                    Case Else
                        _Drag.StartTime = _OldStart + (t - _DragFrom)
                        _Drag.EndTime = _OldEnd + (t - _DragFrom)
                End Select
                Invalidate()
                Return
            End If
            Dim hit = HitItem(e.Location)
            Cursor = If(hit.Item IsNot Nothing AndAlso Not hit.Item.Locked AndAlso EdgeAt(hit.Rect, e.Y) <> 0, Cursors.SizeNS, Cursors.Default)
            If hit.Item IsNot _TipItem Then
                _TipItem = hit.Item
                _Tip.SetToolTip(Me, If(ShowToolTips AndAlso hit.Item IsNot Nothing, ItemTooltipFormat.Replace("%h", hit.Item.HeaderText).Replace("%d", hit.Item.DescriptionText), Nothing))
            End If
        End Sub

        ''' <summary>Ends a drag; raises ItemModified when the item's times changed.</summary>
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If _Drag Is Nothing Then Return
            Dim item = _Drag
            _Drag = Nothing
            If item.StartTime <> _OldStart OrElse item.EndTime <> _OldEnd Then RaiseEvent ItemModified(Me, New ItemModifiedEventArgs(item, _OldStart, _OldEnd))
            Invalidate()
        End Sub

        ''' <summary>Delete asks ItemDeleting and removes the selected item when confirmed.</summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode <> Keys.Delete OrElse _Selected Is Nothing OrElse _Selected.Locked Then Return
            Dim args As New ItemConfirmEventArgs(_Selected)
            RaiseEvent ItemDeleting(Me, args)
            If args.Confirm Then Schedule.Items.Remove(args.Item)
        End Sub
#End Region

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _Tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
