''' <summary>
''' Opens a cash drawer through functions in an external native library, keeping the drawer handle
''' in a module field so later calls can reuse it. A handle that is zero or negative stops the open,
''' and a zero result from OpenDrawer releases and clears the handle.
''' </summary>
Module modMSCashDrawer


    Private Declare Function OpenDrawer Lib "c:\Windows\MSPOS_USB.dll" (ByVal DeviceHandle As Long) As Integer
    Private Declare Function ReleaseDrawerHandle Lib "c:\Windows\MSPOS_USB.dll" (ByVal DeviceHandle As Long) As Integer
    Private Declare Function GetDrawerHandle Lib "c:\Windows\MSPOS_USB.dll" (ByVal DrawerNumber As Byte) As Long

    Private DrawerHandle As Long
    Private DrawerNumber As Byte

    Public Sub OpenTheMSDrawer()
        Dim ReturnCode As Integer
        GetHandle()
        If DrawerHandle <= 0 Then Exit Sub
        ReturnCode = OpenDrawer(DrawerHandle)
        ' Clearing the handle here makes the next call's GetHandle ask the library for a new one.
        If ReturnCode = 0 Then
            ReleaseDrawerHandle(DrawerHandle)
            DrawerHandle = 0
        End If

    End Sub

    Private Sub GetHandle()
        If DrawerHandle > 0 Then Exit Sub
        DrawerHandle = GetDrawerHandle(DrawerNumber)
        If DrawerHandle <= 0 Then
            ReleaseDrawerHandle(DrawerHandle)
            Exit Sub
        End If
    End Sub


End Module
