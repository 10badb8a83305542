' Stand-in for the Gravitybox schedule control (Gravitybox.Controls.Schedule): rooms and appointments painted as a plain grid of time rows and columns, hit-tested, raising the click, double-click, drag and Delete-key events the appointment book handles.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports Gravitybox.Objects
Imports Gravitybox.Objects.EventArgs

Namespace Gravitybox.Controls

    Public Class Schedule
        Inherits UserControl

        Public Enum ViewModeConstants
            Day = 8
            Week = 17
            Month = 18
        End Enum

        ''' <summary>Time steps in minutes.</summary>
        Public Enum TimeIncrementConstants
            TimeIncrement5Minutes = 5
        End Enum

        Public Enum ErrorHandlingConstants
            gSchedule_RaiseEventOnError
        End Enum

        Private Const TimeColumnWidth As Integer = 64
        Private Const HeaderHeight As Integer = 24
        Private Const EdgeSize As Integer = 5

        Public Event AppointmentClick(ByVal sender As Object, ByVal e As AppointmentMouseEventArgs)
        Public Event BeforePropertyDialog(ByVal sender As Object, ByVal e As BeforePropertyDialogEventArgs)
        Public Event BeforeAppointmentAdd(ByVal sender As Object, ByVal e As BeforeBaseObjectEventArgs)
        Public Event AfterAppointmentAdd(ByVal sender As Object, ByVal e As AfterBaseObjectEventArgs)
        Public Event BeforeAppointmentRemove(ByVal sender As Object, ByVal e As BeforeBaseObjectEventArgs)
        Public Event AfterAppointmentRemove(ByVal sender As Object, ByVal e As AfterBaseObjectEventArgs)
        Public Event BeforeAppointmentResize(ByVal sender As Object, ByVal e As AppointmentSizeEventsArgs)
        Public Event AfterAppointmentResize(ByVal sender As Object, ByVal e As BeforeBaseObjectEventArgs)
        Public Event BeforeAppointmentMove(ByVal sender As Object, ByVal e As BeforeAppointmentActionEventArgs)
        Public Event AfterAppointmentMove(ByVal sender As Object, ByVal e As AfterBaseObjectEventArgs)

        ''' <summary>One drawn column: a room on the shown day (day view) or a day (week and month views).</summary>
        Private Class Column
            Public Room As Room
            Public Day As Date
            Public Caption As String
        End Class

        Private booAutoRedraw As Boolean = True
        Private enmViewMode As ViewModeConstants = ViewModeConstants.Day
        Private enmTimeIncrement As TimeIncrementConstants = CType(15, TimeIncrementConstants)
        Private intDayLength As Integer = 24
        Private dtStartTime As Date = Date.MinValue
        Private dtMinDate As Date = Date.Today
        Private dtMaxDate As Date = Date.MaxValue.Date
        Private objSelected As Appointment
        Private objPressed As Appointment
        Private booResizing As Boolean
        Private ptPressed As Point
        Private intSelectedColumn As Integer = -1
        Private intSelectedRow As Integer = -1
        Private ReadOnly tipAppointment As New ToolTip
        Private strShownTip As String = ""

        Public Sub New()
            AppointmentCollection = New AppointmentCollection(Me)
            RoomCollection = New RoomCollection(Me)
            ColoredAreaCollection = New ColoredAreaCollection(Me)
            Visibility = New ScheduleVisibility(Me)
            DoubleBuffered = True
            ResizeRedraw = True
            AutoScroll = True
        End Sub

        Public ReadOnly Property AppointmentCollection As AppointmentCollection
        Public ReadOnly Property RoomCollection As RoomCollection
        Public ReadOnly Property ColoredAreaCollection As ColoredAreaCollection
        Public ReadOnly Property Visibility As ScheduleVisibility

        Public ReadOnly Property Appearance As New ItemAppearance
        Public ReadOnly Property ColumnHeader As New ScheduleHeader(100)
        Public ReadOnly Property RowHeader As New ScheduleHeader(20)
        Public ReadOnly Property DefaultAppointmentAppearance As New ItemAppearance
        Public ReadOnly Property DefaultAppointmentHeaderAppearance As New ItemAppearance
        Public ReadOnly Property SelectedAppointmentAppearance As New ItemAppearance
        Public ReadOnly Property SelectedAppointmentHeaderAppearance As New ItemAppearance
        Public ReadOnly Property EventHeader As New ScheduleEventHeader
        Public ReadOnly Property Selector As New ScheduleElement
        Public ReadOnly Property TimeMarker As New ScheduleElement

        Public Property AllowAdd As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSelector As Boolean = True
        Public Property AllowCopy As Boolean
        Public Property AppointmentTimeIncrement As TimeIncrementConstants = CType(15, TimeIncrementConstants)
        Public Property EndTime As Date
        Public Property ErrorHanding As ErrorHandlingConstants
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Sunday

        ''' <summary>While False, changes to the collections are not drawn; setting it True draws them.</summary>
        Public Property AutoRedraw As Boolean
            Get
                Return booAutoRedraw
            End Get
            Set(ByVal value As Boolean)
                booAutoRedraw = value
                Redraw()
            End Set
        End Property

        Public Property ViewMode As ViewModeConstants
            Get
                Return enmViewMode
            End Get
            Set(ByVal value As ViewModeConstants)
                enmViewMode = value
                Redraw()
            End Set
        End Property

        ''' <summary>The minutes each time row stands for.</summary>
        Public Property TimeIncrement As TimeIncrementConstants
            Get
                Return enmTimeIncrement
            End Get
            Set(ByVal value As TimeIncrementConstants)
                enmTimeIncrement = value
                Redraw()
            End Set
        End Property

        ''' <summary>The hours shown from StartTime.</summary>
        Public Property DayLength As Integer
            Get
                Return intDayLength
            End Get
            Set(ByVal value As Integer)
                intDayLength = value
                Redraw()
            End Set
        End Property

        ''' <summary>The time of day of the first row.</summary>
        Public Property StartTime As Date
            Get
                Return dtStartTime
            End Get
            Set(ByVal value As Date)
                dtStartTime = value
                Redraw()
            End Set
        End Property

        ''' <summary>The day shown (day view), or a day of the week or month shown.</summary>
        Public Property MinDate As Date
            Get
                Return dtMinDate
            End Get
            Set(ByVal value As Date)
                If value > dtMaxDate Then Throw New ArgumentOutOfRangeException("MinDate", "MinDate cannot be later than MaxDate.")
                dtMinDate = value
                Redraw()
            End Set
        End Property

        Public Property MaxDate As Date
            Get
                Return dtMaxDate
            End Get
            Set(ByVal value As Date)
                If value < dtMinDate Then Throw New ArgumentOutOfRangeException("MaxDate", "MaxDate cannot be earlier than MinDate.")
                dtMaxDate = value
            End Set
        End Property

        ''' <summary>Shows a preview of the grid as it would print, in a window of its own (no printer is used).</summary>
        Public Sub GoPreview()
            Dim cols As List(Of Column) = Columns()
            Dim sz As New Size(TimeColumnWidth + cols.Count * ColumnWidth(cols.Count) + 1, HeaderHeight + SlotCount() * RowHeight() + 1)
            Using bmp As New Bitmap(sz.Width, sz.Height), frm As New Form, pic As New PictureBox
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    PaintGrid(g)
                End Using
                pic.Image = bmp
                pic.SizeMode = PictureBoxSizeMode.AutoSize
                frm.Text = "Print Preview"
                frm.AutoScroll = True
                frm.Size = New Size(800, 600)
                frm.StartPosition = FormStartPosition.CenterParent
                frm.Controls.Add(pic)
                frm.ShowDialog(FindForm())
            End Using
        End Sub

        Friend Sub ItemsChanged()
            If objSelected IsNot Nothing AndAlso Not AppointmentCollection.Items.Contains(objSelected) Then objSelected = Nothing
            Redraw()
        End Sub

        Private Sub Redraw()
            If booAutoRedraw Then Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tipAppointment.Dispose()
            MyBase.Dispose(disposing)
        End Sub

#Region "Layout and hit-testing"

        Private Function Increment() As Integer
            Return If(enmTimeIncrement > 0, CInt(enmTimeIncrement), 15)
        End Function

        Private Function RowHeight() As Integer
            Return Math.Max(10, RowHeader.Size)
        End Function

        Private Function SlotCount() As Integer
            Return CInt(Math.Ceiling(Math.Max(0, intDayLength) * 60 / Increment()))
        End Function

        Private Function StartMinutes() As Double
            Return dtStartTime.TimeOfDay.TotalMinutes
        End Function

        Private Function Columns() As List(Of Column)
            Dim list As New List(Of Column)
            If enmViewMode = ViewModeConstants.Week OrElse enmViewMode = ViewModeConstants.Month Then
                Dim dtFirst As Date
                Dim intDays As Integer
                If enmViewMode = ViewModeConstants.Week Then
                    dtFirst = dtMinDate.Date.AddDays(-((7 + dtMinDate.DayOfWeek - FirstDayOfWeek) Mod 7))
                    intDays = 7
                Else
                    dtFirst = New Date(dtMinDate.Year, dtMinDate.Month, 1)
                    intDays = Date.DaysInMonth(dtMinDate.Year, dtMinDate.Month)
                End If
                For i As Integer = 0 To intDays - 1
                    list.Add(New Column With {.Day = dtFirst.AddDays(i), .Caption = dtFirst.AddDays(i).ToString("ddd M/d")})
                Next
            Else
                For Each objRoom As Room In RoomCollection.Items
                    list.Add(New Column With {.Room = objRoom, .Day = dtMinDate.Date, .Caption = objRoom.Text})
                Next
            End If
            Return list
        End Function

        Private Function ColumnWidth(ByVal count As Integer) As Integer
            If ColumnHeader.AutoFit AndAlso count > 0 Then Return Math.Max(20, (ClientSize.Width - TimeColumnWidth) \ count)
            Return Math.Max(20, ColumnHeader.Size)
        End Function

        ''' <summary>Where an appointment is drawn, in unscrolled coordinates; empty when it is not shown.</summary>
        Private Function BoxOf(ByVal a As Appointment, ByVal cols As List(Of Column), ByVal w As Integer) As Rectangle
            Dim c As Integer = cols.FindIndex(Function(col) col.Day = a.StartDate AndAlso (col.Room Is Nothing OrElse col.Room Is a.Room))
            If c < 0 Then Return Rectangle.Empty
            Dim top As Integer = HeaderHeight + CInt((a.StartTime.TimeOfDay.TotalMinutes - StartMinutes()) / Increment() * RowHeight())
            Dim h As Integer = Math.Max(4, CInt(a.Length / Increment() * RowHeight()))
            Return New Rectangle(TimeColumnWidth + c * w + 2, top, w - 4, h)
        End Function

        Private Function Unscrolled(ByVal pt As Point) As Point
            Return New Point(pt.X - AutoScrollPosition.X, pt.Y - AutoScrollPosition.Y)
        End Function

        ''' <summary>The appointment drawn at a point of the control (the last drawn where they overlap), or Nothing.</summary>
        Friend Function AppointmentAt(ByVal pt As Point) As Appointment
            Dim cols As List(Of Column) = Columns()
            Dim w As Integer = ColumnWidth(cols.Count)
            Dim p As Point = Unscrolled(pt)
            For i As Integer = AppointmentCollection.Items.Count - 1 To 0 Step -1
                If BoxOf(AppointmentCollection.Items(i), cols, w).Contains(p) Then Return AppointmentCollection.Items(i)
            Next
            Return Nothing
        End Function

        ''' <summary>The column and time row under a point of the control; False outside the grid.</summary>
        Private Function CellAt(ByVal pt As Point, ByVal cols As List(Of Column), ByRef col As Integer, ByRef row As Integer) As Boolean
            Dim p As Point = Unscrolled(pt)
            If p.X < TimeColumnWidth OrElse p.Y < HeaderHeight Then Return False
            col = (p.X - TimeColumnWidth) \ ColumnWidth(cols.Count)
            row = (p.Y - HeaderHeight) \ RowHeight()
            Return col < cols.Count AndAlso row < SlotCount()
        End Function

        Private Function TimeOfRow(ByVal row As Integer) As Date
            Return Date.MinValue.AddMinutes(StartMinutes() + row * Increment())
        End Function

#End Region

#Region "Painting"

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim cols As List(Of Column) = Columns()
            Dim sz As New Size(TimeColumnWidth + cols.Count * ColumnWidth(cols.Count), HeaderHeight + SlotCount() * RowHeight())
            If AutoScrollMinSize <> sz Then AutoScrollMinSize = sz
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            PaintGrid(e.Graphics)
        End Sub

        Private Sub PaintGrid(ByVal g As Graphics)
            Dim cols As List(Of Column) = Columns()
            Dim w As Integer = ColumnWidth(cols.Count)
            Dim rh As Integer = RowHeight()
            Dim slots As Integer = SlotCount()
            Dim gridRight As Integer = TimeColumnWidth + cols.Count * w
            Dim gridBottom As Integer = HeaderHeight + slots * rh

            FillBox(g, New Rectangle(TimeColumnWidth, HeaderHeight, cols.Count * w, slots * rh), Appearance)

            For Each area As ColoredArea In ColoredAreaCollection.Items
                For c As Integer = 0 To cols.Count - 1
                    If cols(c).Room IsNot Nothing AndAlso cols(c).Room Is area.Room Then
                        Dim top As Integer = HeaderHeight
                        Dim h As Integer = slots * rh
                        If area.StartTime.HasValue Then
                            top = HeaderHeight + CInt((area.StartTime.Value.TimeOfDay.TotalMinutes - StartMinutes()) / Increment() * rh)
                            h = CInt(area.Length / Increment() * rh)
                        End If
                        Using br As New SolidBrush(area.Color)
                            g.FillRectangle(br, TimeColumnWidth + c * w, top, w, h)
                        End Using
                    End If
                Next
            Next

            If AllowSelector AndAlso intSelectedColumn >= 0 AndAlso intSelectedColumn < cols.Count AndAlso intSelectedRow >= 0 Then
                FillBox(g, New Rectangle(TimeColumnWidth + intSelectedColumn * w, HeaderHeight + intSelectedRow * rh, w, rh), Selector.Appearance)
            End If

            FillBox(g, New Rectangle(0, HeaderHeight, TimeColumnWidth, slots * rh), RowHeader.Appearance)
            Using fnt As Font = AppearanceFont(RowHeader.Appearance), _
                  minor As New Pen(Appearance.MinorLineColor, Appearance.MinorLineWidth), _
                  major As New Pen(Appearance.MajorLineColor, Appearance.MajorLineWidth)
                For r As Integer = 0 To slots
                    Dim y As Integer = HeaderHeight + r * rh
                    Dim t As Date = TimeOfRow(r)
                    g.DrawLine(If(t.Minute = 0, major, minor), TimeColumnWidth, y, gridRight, y)
                    If r < slots Then DrawText(g, t.ToString("t"), fnt, RowHeader.Appearance.ForeColor, New Rectangle(0, y, TimeColumnWidth - 2, rh), StringAlignment.Far)
                Next
                For c As Integer = 0 To cols.Count
                    g.DrawLine(major, TimeColumnWidth + c * w, HeaderHeight, TimeColumnWidth + c * w, gridBottom)
                Next
            End Using

            Using fnt As Font = AppearanceFont(ColumnHeader.Appearance), border As New Pen(ColumnHeader.Appearance.BorderColor)
                For c As Integer = 0 To cols.Count - 1
                    Dim rect As New Rectangle(TimeColumnWidth + c * w, 0, w, HeaderHeight)
                    FillBox(g, rect, ColumnHeader.Appearance)
                    g.DrawRectangle(border, rect)
                    DrawText(g, cols(c).Caption, fnt, ColumnHeader.Appearance.ForeColor, rect, ColumnHeader.Appearance.Alignment)
                Next
            End Using

            For Each a As Appointment In AppointmentCollection.Items
                Dim rect As Rectangle = BoxOf(a, cols, w)
                If rect.IsEmpty Then Continue For
                FillBox(g, rect, a.Appearance)
                Dim intBorder As Integer = If(a Is objSelected, SelectedAppointmentAppearance.BorderWidth, a.Appearance.BorderWidth)
                Using pen As New Pen(a.Appearance.BorderColor, Math.Max(1, intBorder)), path As GraphicsPath = BoxPath(rect, a.Appearance.IsRound)
                    g.DrawPath(pen, path)
                End Using
                Using fnt As Font = AppearanceFont(a.Appearance)
                    DrawText(g, a.Subject, fnt, a.Appearance.ForeColor, rect, a.Appearance.Alignment)
                End Using
            Next
        End Sub

        Private Function AppearanceFont(ByVal app As ItemAppearance) As Font
            Return New Font(Font.FontFamily, If(app.FontSize > 0, app.FontSize, Font.Size))
        End Function

        Private Shared Sub DrawText(ByVal g As Graphics, ByVal text As String, ByVal fnt As Font, ByVal color As Color, ByVal rect As Rectangle, ByVal alignment As StringAlignment)
            Using br As New SolidBrush(color), fmt As New StringFormat
                fmt.Alignment = alignment
                fmt.Trimming = StringTrimming.EllipsisWord
                g.DrawString(text, fnt, br, rect, fmt)
            End Using
        End Sub

        Private Shared Function BoxPath(ByVal rect As Rectangle, ByVal round As Boolean) As GraphicsPath
            Dim path As New GraphicsPath
            Const d As Integer = 12
            If round AndAlso rect.Width > d AndAlso rect.Height > d Then
                path.AddArc(rect.X, rect.Y, d, d, 180, 90)
                path.AddArc(rect.Right - d, rect.Y, d, d, 270, 90)
                path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90)
                path.AddArc(rect.X, rect.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            Else
                path.AddRectangle(rect)
            End If
            Return path
        End Function

        Private Shared Sub FillBox(ByVal g As Graphics, ByVal rect As Rectangle, ByVal app As ItemAppearance)
            If app.NoFill OrElse rect.Width <= 0 OrElse rect.Height <= 0 Then Return
            Dim br As Brush
            If app.BackGradientStyle = GradientStyleConstants.Horizontal Then
                br = New LinearGradientBrush(rect, app.BackColor, app.BackColor2, LinearGradientMode.Horizontal)
            Else
                br = New SolidBrush(app.BackColor)
            End If
            Using br
                Using path As GraphicsPath = BoxPath(rect, app.IsRound)
                    g.FillPath(br, path)
                End Using
            End Using
        End Sub

#End Region

#Region "Mouse and keyboard"

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Focus()
            If e.Button = MouseButtons.Left Then
                objPressed = AppointmentAt(e.Location)
                ptPressed = e.Location
                Dim cols As List(Of Column) = Columns()
                If objPressed IsNot Nothing Then
                    Dim rect As Rectangle = BoxOf(objPressed, cols, ColumnWidth(cols.Count))
                    booResizing = Unscrolled(e.Location).Y >= rect.Bottom - EdgeSize
                    If AllowSelector Then objSelected = objPressed
                    intSelectedColumn = -1
                Else
                    objSelected = Nothing
                    If Not (AllowSelector AndAlso CellAt(e.Location, cols, intSelectedColumn, intSelectedRow)) Then intSelectedColumn = -1
                End If
                Invalidate()
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso objPressed IsNot Nothing Then
                Dim objAppointment As Appointment = objPressed
                objPressed = Nothing
                If Math.Abs(e.X - ptPressed.X) > SystemInformation.DragSize.Width OrElse Math.Abs(e.Y - ptPressed.Y) > SystemInformation.DragSize.Height Then
                    If AllowMove Then FinishDrag(objAppointment, e.Location)
                Else
                    RaiseEvent AppointmentClick(Me, New AppointmentMouseEventArgs(objAppointment, e))
                End If
            End If
            MyBase.OnMouseUp(e)
        End Sub

        ''' <summary>A drag of an appointment's bottom edge changes its length; a drag of the rest moves it to the time and column it is dropped on.</summary>
        Private Sub FinishDrag(ByVal a As Appointment, ByVal pt As Point)
            Dim intStep As Integer = If(AppointmentTimeIncrement > 0, CInt(AppointmentTimeIncrement), Increment())
            Dim intDelta As Integer = CInt(Math.Round((pt.Y - ptPressed.Y) / RowHeight() * Increment() / intStep)) * intStep
            If booResizing Then
                Dim intLength As Integer = Math.Max(intStep, a.Length + intDelta)
                If intLength = a.Length Then Return
                Dim eSize As New AppointmentSizeEventsArgs(a, a.StartTime, intLength)
                RaiseEvent BeforeAppointmentResize(Me, eSize)
                If eSize.Cancel Then Return
                a.Length = intLength
                RaiseEvent AfterAppointmentResize(Me, New BeforeBaseObjectEventArgs(a))
            Else
                Dim cols As List(Of Column) = Columns()
                Dim col, row As Integer
                If Not CellAt(pt, cols, col, row) Then Return
                Dim proposed As New Appointment(a.Key, cols(col).Day, If(cols(col).Room, a.Room), a.StartTime.AddMinutes(intDelta), a.Length)
                proposed.Subject = a.Subject
                If proposed.StartDate = a.StartDate AndAlso proposed.Room Is a.Room AndAlso proposed.StartTime = a.StartTime Then Return
                Dim eMove As New BeforeAppointmentActionEventArgs(a, proposed)
                RaiseEvent BeforeAppointmentMove(Me, eMove)
                If eMove.Cancel Then Return
                a.StartDate = proposed.StartDate
                a.Room = proposed.Room
                a.StartTime = proposed.StartTime
                RaiseEvent AfterAppointmentMove(Me, New AfterBaseObjectEventArgs(a))
            End If
            Redraw()
        End Sub

        ''' <summary>A double-click on an empty time slot adds an appointment there (one increment long) before the MouseDoubleClick event, and raises AfterAppointmentAdd after it.</summary>
        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            Dim cols As List(Of Column) = Columns()
            Dim col, row As Integer
            Dim objAdded As Appointment = Nothing
            If e.Button = MouseButtons.Left AndAlso AllowAdd AndAlso AppointmentAt(e.Location) Is Nothing AndAlso CellAt(e.Location, cols, col, row) Then
                Dim intLength As Integer = If(AppointmentTimeIncrement > 0, CInt(AppointmentTimeIncrement), Increment())
                Dim objAppointment As New Appointment(Guid.NewGuid.ToString, cols(col).Day, cols(col).Room, TimeOfRow(row), intLength)
                Dim eAdd As New BeforeBaseObjectEventArgs(objAppointment)
                RaiseEvent BeforeAppointmentAdd(Me, eAdd)
                If Not eAdd.Cancel Then
                    AppointmentCollection.Insert(-1, objAppointment)
                    objAdded = objAppointment
                End If
            End If
            MyBase.OnMouseDoubleClick(e)
            If objAdded IsNot Nothing Then RaiseEvent AfterAppointmentAdd(Me, New AfterBaseObjectEventArgs(objAdded))
        End Sub

        ''' <summary>The Delete key removes the selected appointment.</summary>
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Delete AndAlso objSelected IsNot Nothing Then
                Dim objAppointment As Appointment = objSelected
                Dim eRemove As New BeforeBaseObjectEventArgs(objAppointment)
                RaiseEvent BeforeAppointmentRemove(Me, eRemove)
                If Not eRemove.Cancel Then
                    AppointmentCollection.Remove(objAppointment)
                    RaiseEvent AfterAppointmentRemove(Me, New AfterBaseObjectEventArgs(objAppointment))
                End If
            End If
            MyBase.OnKeyDown(e)
        End Sub

        ''' <summary>After the MouseMove event, shows the ToolTipText of the appointment under the mouse.</summary>
        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim objAppointment As Appointment = AppointmentAt(e.Location)
            Dim strTip As String = If(objAppointment Is Nothing, "", objAppointment.ToolTipText)
            If strTip <> strShownTip Then
                strShownTip = strTip
                tipAppointment.SetToolTip(Me, strTip)
            End If
        End Sub

#End Region

    End Class

End Namespace
