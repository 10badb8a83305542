' Holds the private fields of one online booking: the customer's IDs and contact details, the
' employee, service and appointment time, and a status flag for each side.
Imports System

Public Class clsOnlineBooking
    Private mintCustomerIDOnline As Integer
    Private mintCustomerIDSoft As Integer
    Private mstrFirstName As String
    Private mstrLastName As String
    Private mstrPhone As String
    Private mstrEmail As String
    Private mintEmpIDSoft As String
    Private mdtApptTime As DateTime
    Private mintServiceIDSoft As Integer
    Private mstrServiceName As String
    Private mstrApptStatus As String
    Private mbooStatusOnline As Boolean
    Private mbooStatusSoftware As Boolean

End Class
