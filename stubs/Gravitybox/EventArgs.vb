' Stand-in for the Gravitybox schedule control's event arguments (Gravitybox.Objects.EventArgs), with the members the appointment book reads.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Gravitybox.Objects.EventArgs

    ''' <summary>Raised before an appointment is added, removed or resized; Cancel stops it.</summary>
    Public Class BeforeBaseObjectEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal baseObject As Appointment)
            Me.BaseObject = baseObject
        End Sub

        Public ReadOnly Property BaseObject As Appointment
    End Class

    ''' <summary>Raised after an appointment was added, removed or moved.</summary>
    Public Class AfterBaseObjectEventArgs
        Inherits System.EventArgs

        Public Sub New(ByVal baseObject As Appointment)
            Me.BaseObject = baseObject
        End Sub

        Public ReadOnly Property BaseObject As Appointment
    End Class

    ''' <summary>A mouse click on an appointment.</summary>
    Public Class AppointmentMouseEventArgs
        Inherits MouseEventArgs

        Public Sub New(ByVal appointment As Appointment, ByVal e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.Appointment = appointment
        End Sub

        Public ReadOnly Property Appointment As Appointment
    End Class

    ''' <summary>Raised before an appointment takes a new length; Cancel keeps the old one.</summary>
    Public Class AppointmentSizeEventsArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal appointment As Appointment, ByVal startTime As Date, ByVal length As Integer)
            Me.Appointment = appointment
            Me.StartTime = startTime
            Me.Length = length
        End Sub

        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property StartTime As Date
        Public ReadOnly Property Length As Integer
    End Class

    ''' <summary>Raised before an appointment moves; Proposed holds where it would go, Cancel keeps it where it is.</summary>
    Public Class BeforeAppointmentActionEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal appointment As Appointment, ByVal proposed As Appointment)
            Me.Appointment = appointment
            Me.Proposed = proposed
        End Sub

        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property Proposed As Appointment
    End Class

    ''' <summary>Raised before the control's own property dialog would open; Cancel keeps it closed.</summary>
    Public Class BeforePropertyDialogEventArgs
        Inherits CancelEventArgs
    End Class

End Namespace
