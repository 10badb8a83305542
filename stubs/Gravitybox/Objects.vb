' Stand-in for the Gravitybox schedule control's objects (Gravitybox.Objects): rooms, appointments, coloured areas and their appearance, stored in plain collections.
Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Gravitybox.Controls

Namespace Gravitybox.Objects

    Public Enum GradientStyleConstants
        None = 0
        Horizontal = 1
    End Enum

    ''' <summary>How a part of the schedule is drawn.</summary>
    Public Class ItemAppearance
        Public Property Key As String
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property BackColor As Color = Color.White
        Public Property BackColor2 As Color = Color.White
        Public Property BackGradientStyle As GradientStyleConstants = GradientStyleConstants.None
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Public Property FontSize As Single = 8.25!
        Public Property ForeColor As Color = Color.Black
        Public Property IsRound As Boolean
        Public Property NoFill As Boolean
        Public Property ItemLineColor As Color = Color.Black
        Public Property ItemLineWidth As Integer = 1
        Public Property MajorLineColor As Color = Color.Gray
        Public Property MajorLineWidth As Integer = 1
        Public Property MinorLineColor As Color = Color.LightGray
        Public Property MinorLineWidth As Integer = 1
    End Class

    ''' <summary>The column header (Size = column width) or the row header (Size = row height).</summary>
    Public Class ScheduleHeader
        Public Sub New(ByVal size As Integer)
            Me.Size = size
        End Sub

        Public ReadOnly Property Appearance As New ItemAppearance
        Public Property Size As Integer
        ''' <summary>When True the columns share the control's width instead of taking Size each.</summary>
        Public Property AutoFit As Boolean
    End Class

    Public Class ScheduleEventHeader
        Public ReadOnly Property Appearance As New ItemAppearance
        Public ReadOnly Property ExpandAppearance As New ItemAppearance
        Public Property AllowExpand As Boolean
    End Class

    ''' <summary>A drawn element with only an appearance (the time-slot selector, the time marker).</summary>
    Public Class ScheduleElement
        Public ReadOnly Property Appearance As New ItemAppearance
    End Class

    ''' <summary>A column of the day view (an employee).</summary>
    Public Class Room
        Public Sub New(ByVal key As Object, ByVal text As String)
            Me.Key = key
            Me.Text = text
        End Sub

        Friend ReadOnly Property Key As Object
        Friend ReadOnly Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class RoomCollection
        Private ReadOnly owner As Schedule
        Friend ReadOnly Items As New List(Of Room)

        Friend Sub New(ByVal owner As Schedule)
            Me.owner = owner
        End Sub

        Public Function Add(ByVal key As Object, ByVal text As String) As Room
            Dim objRoom As New Room(key, text)
            Items.Add(objRoom)
            owner.ItemsChanged()
            Return objRoom
        End Function

        Public Sub Clear()
            Items.Clear()
            owner.ItemsChanged()
        End Sub

        ''' <summary>The room at a position, counting from 0.</summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Room
            Get
                Return Items(index)
            End Get
        End Property
    End Class

    ''' <summary>An appointment: on StartDate in Room from the time of day of StartTime for Length minutes.</summary>
    Public Class Appointment
        Public Sub New(ByVal key As String, ByVal startDate As Date, ByVal room As Room, ByVal startTime As Date, ByVal length As Integer)
            Me.Key = key
            Me.StartDate = startDate.Date
            Me.Room = room
            Me.StartTime = startTime
            Me.Length = length
        End Sub

        Public ReadOnly Property Key As String
        Friend Property StartDate As Date
        Public Property Room As Room
        Public Property StartTime As Date
        Public Property Length As Integer
        Public Property Subject As String = ""
        Public Property ToolTipText As String = ""
        Public ReadOnly Property Appearance As New ItemAppearance
    End Class

    Public Class AppointmentCollection
        Private ReadOnly owner As Schedule
        Friend ReadOnly Items As New List(Of Appointment)

        Friend Sub New(ByVal owner As Schedule)
            Me.owner = owner
        End Sub

        ''' <summary>Adds an appointment at position index (at the end when index is past it).</summary>
        Public Function Add(ByVal key As String, ByVal startDate As Date, ByVal room As Room, ByVal startTime As Date, ByVal length As Integer, ByVal index As Integer) As Appointment
            Dim objAppointment As New Appointment(key, startDate, room, startTime, length)
            Insert(index, objAppointment)
            Return objAppointment
        End Function

        Friend Sub Insert(ByVal index As Integer, ByVal objAppointment As Appointment)
            If index >= 0 AndAlso index <= Items.Count Then
                Items.Insert(index, objAppointment)
            Else
                Items.Add(objAppointment)
            End If
            owner.ItemsChanged()
        End Sub

        Friend Sub Remove(ByVal objAppointment As Appointment)
            Items.Remove(objAppointment)
            owner.ItemsChanged()
        End Sub

        Public Sub Clear()
            Items.Clear()
            owner.ItemsChanged()
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Appointment
            Get
                Return Items(index)
            End Get
        End Property

        ''' <summary>The position of the appointment, or -1.</summary>
        Public Function IndexOf(ByVal appointment As Appointment) As Integer
            Return Items.IndexOf(appointment)
        End Function

        ''' <summary>The position of the appointment with this key, or -1.</summary>
        Public Function IndexOf(ByVal key As String) As Integer
            Return Items.FindIndex(Function(a) a.Key = key)
        End Function

        ''' <summary>The appointment drawn at a point of the control, or Nothing.</summary>
        Public Function HitTest(ByVal x As Integer, ByVal y As Integer) As Appointment
            Return owner.AppointmentAt(New Point(x, y))
        End Function

        ''' <summary>Writes the appointments to a vCalendar file; an existing file is replaced only when overwrite is True.</summary>
        Public Sub ToVCAL(ByVal fileName As String, ByVal overwrite As Boolean)
            If Not overwrite AndAlso File.Exists(fileName) Then Throw New IOException("The file " & fileName & " already exists.")
            Dim sb As New StringBuilder
            sb.AppendLine("BEGIN:VCALENDAR")
            sb.AppendLine("VERSION:1.0")
            For Each a As Appointment In Items
                Dim dtStart As Date = a.StartDate.Add(a.StartTime.TimeOfDay)
                sb.AppendLine("BEGIN:VEVENT")
                sb.AppendLine("UID:" & a.Key)
                sb.AppendLine("DTSTART:" & dtStart.ToString("yyyyMMdd\THHmmss", CultureInfo.InvariantCulture))
                sb.AppendLine("DTEND:" & dtStart.AddMinutes(a.Length).ToString("yyyyMMdd\THHmmss", CultureInfo.InvariantCulture))
                sb.AppendLine("SUMMARY:" & a.Subject)
                If a.Room IsNot Nothing Then sb.AppendLine("LOCATION:" & a.Room.Text)
                sb.AppendLine("END:VEVENT")
            Next
            sb.AppendLine("END:VCALENDAR")
            File.WriteAllText(fileName, sb.ToString)
        End Sub
    End Class

    ''' <summary>A shaded part of a room's column: the whole column, or Length minutes from StartTime.</summary>
    Public Class ColoredArea
        Public Sub New(ByVal key As Object, ByVal color As Color, ByVal room As Room, ByVal startTime As Date?, ByVal length As Integer)
            Me.Key = key
            Me.Color = color
            Me.Room = room
            Me.StartTime = startTime
            Me.Length = length
        End Sub

        Friend ReadOnly Property Key As Object
        Friend ReadOnly Property Color As Color
        Friend ReadOnly Property Room As Room
        Friend ReadOnly Property StartTime As Date?
        Friend ReadOnly Property Length As Integer
    End Class

    Public Class ColoredAreaCollection
        Private ReadOnly owner As Schedule
        Friend ReadOnly Items As New List(Of ColoredArea)

        Friend Sub New(ByVal owner As Schedule)
            Me.owner = owner
        End Sub

        ''' <summary>Shades the whole column of a room.</summary>
        Public Function Add(ByVal key As Object, ByVal color As Color, ByVal room As Room) As ColoredArea
            Return AddArea(New ColoredArea(key, color, room, Nothing, 0))
        End Function

        ''' <summary>Shades Length minutes of a room's column from the time of day of StartTime.</summary>
        Public Function Add(ByVal key As Object, ByVal color As Color, ByVal startTime As Date, ByVal length As Integer, ByVal room As Room) As ColoredArea
            Return AddArea(New ColoredArea(key, color, room, startTime, length))
        End Function

        Private Function AddArea(ByVal area As ColoredArea) As ColoredArea
            Items.Add(area)
            owner.ItemsChanged()
            Return area
        End Function

        Public Sub Clear()
            Items.Clear()
            owner.ItemsChanged()
        End Sub
    End Class

    ''' <summary>What is drawn where.</summary>
    Public Class ScheduleVisibility
        Private ReadOnly owner As Schedule

        Friend Sub New(ByVal owner As Schedule)
            Me.owner = owner
        End Sub

        ''' <summary>The appointment drawn at a point of the control, or Nothing.</summary>
        Public Function GetAppointmentFromCor(ByVal x As Integer, ByVal y As Integer) As Appointment
            Return owner.AppointmentAt(New Point(x, y))
        End Function
    End Class

End Namespace
