''' <summary>
''' Gives the user a live webcam preview inside picCapture and saves one frame as a JPEG file whose
''' path is handed back to the form that opened this one. Load fills lstDevices from the avicap32
''' driver list. Start creates a capture window as a child of picCapture and connects the chosen
''' driver. Save copies the current frame through the clipboard, stops the preview, writes the file
''' and updates the calling form. hHwnd and iDevice are shared by these steps, and the enabled state
''' of the three buttons records whether a preview is running.
''' </summary>
Public Class frmToolsWebcam

    ''' <summary>
    ''' Each capture message is WM_CAP (&amp;H400 = 1024) plus an offset, so WM_CAP_DRIVER_CONNECT
    ''' 1034 is 1024 + 10.
    ''' </summary>
    Const WM_CAP As Int16 = &H400S
    Const WM_CAP_DRIVER_CONNECT As Int32 = 1034
    Const WM_CAP_DRIVER_DISCONNECT As Int32 = 1035
    Const WM_CAP_EDIT_COPY As Int32 = 1054
    Const WM_CAP_SET_PREVIEW As Int32 = 1074
    Const WM_CAP_SET_PREVIEWRATE As Int32 = 1076
    Const WM_CAP_SET_SCALE As Int32 = 1077
    ''' <summary>
    ''' These two styles are combined so that the capture window is created visible and as a child
    ''' of picCapture, and it moves and hides with the picture box.
    ''' </summary>
    Const WS_CHILD As Int32 = &H40000000
    Const WS_VISIBLE As Int32 = &H10000000
    ''' <summary>
    ''' OpenPreviewWindow combines SWP_NOMOVE Or SWP_NOZORDER, which is 2 Or 4 = 6, so SetWindowPos
    ''' only resizes the window and ignores HWND_BOTTOM.
    ''' </summary>
    Const SWP_NOMOVE As Int16 = &H2S
    Const SWP_NOSIZE As Int16 = 1
    Const SWP_NOZORDER As Int16 = &H4S
    Const HWND_BOTTOM As Int16 = 1

    ''' <summary>
    ''' Driver index sent with the connect and disconnect messages. It equals the list position
    ''' because LoadDeviceList adds drivers in index order.
    ''' </summary>
    Dim iDevice As Integer = 0
    ''' <summary>
    ''' Handle of the current capture window. Only OpenPreviewWindow sets it, and ClosePreviewWindow
    ''' and the save handler send to whatever value it holds.
    ''' </summary>
    Dim hHwnd As Integer

    ''' <summary>
    ''' lParam is marshalled AsAny so the plain 0 passed by every call goes through as a number.
    ''' OpenPreviewWindow treats a nonzero result as True.
    ''' </summary>
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, _
                                                        ByVal wMsg As Integer, ByVal wParam As Integer, _
                                                        <System.Runtime.InteropServices.MarshalAs _
                                (System.Runtime.InteropServices.UnmanagedType.AsAny)> _
                                                        ByVal lParam As Object) As Integer

    Public Declare Function SetWindowPos Lib "user32" Alias "SetWindowPos" (ByVal hwnd As Integer, _
                                                        ByVal hWndInsertAfter As Integer, ByVal x As Integer, _
                                                        ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, _
                                                        ByVal wFlags As Integer) As Integer

    Public Declare Function DestroyWindow Lib "user32" (ByVal hndw As Integer) As Boolean

    Public Declare Function capCreateCaptureWindowA Lib "avicap32.dll" (ByVal lpszWindowName As String, _
                                        ByVal dwStyle As Integer, ByVal x As Integer, _
                                        ByVal y As Integer, ByVal nWidth As Integer, _
                                        ByVal nHeight As Short, ByVal hWndParent As Integer, _
                                        ByVal nID As Integer) As Integer

    ''' <summary>
    ''' Returns False once wDriver is past the last installed driver, which is what ends the loop in
    ''' LoadDeviceList.
    ''' </summary>
    Public Declare Function capGetDriverDescriptionA Lib "avicap32.dll" (ByVal wDriver As Short, _
                            ByVal lpszName As String, ByVal cbName As Integer, _
                            ByVal lpszVer As String, ByVal cbVer As Integer) As Boolean

    ''' <summary>
    ''' When no driver exists, a placeholder line is added and Start is disabled, so that text can
    ''' never be used as a driver index.
    ''' </summary>
    Private Sub frmToolsWebcam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        picCapture.Image = Nothing
        Me.CancelButton = btnClose

        LoadDeviceList()
        If lstDevices.Items.Count > 0 Then
            btnStartPreview.Enabled = True
            lstDevices.SelectedIndex = 0
            btnStartPreview.Enabled = True
        Else
            lstDevices.Items.Add("No Capture Device")
            btnStartPreview.Enabled = False
        End If

        ' Stop and Save stay disabled until a driver connects successfully in OpenPreviewWindow.
        btnStopPreview.Enabled = False
        btnSaveAndClose.Enabled = False
        picCapture.SizeMode = PictureBoxSizeMode.StretchImage

    End Sub

    Private Sub OpenPreviewWindow()
        Dim iHeight As Integer
        Dim iWidth As Integer

        ' Open Preview window in picturebox
        iHeight = picCapture.Height
        iWidth = picCapture.Width

        ' Open preview window in picturebox
        hHwnd = capCreateCaptureWindowA(iDevice, WS_VISIBLE Or WS_CHILD, 0, 0, 640, 480, picCapture.Handle.ToInt32, 0)

        'and Connect 
        If SendMessage(hHwnd, WM_CAP_DRIVER_CONNECT, iDevice, 0) Then
            ' Set the preview scale
            SendMessage(hHwnd, WM_CAP_SET_SCALE, -1, 0)
            ' Set the preview rate (ms)
            SendMessage(hHwnd, WM_CAP_SET_PREVIEWRATE, 66, 0)
            ' Start previewing the image
            SendMessage(hHwnd, WM_CAP_SET_PREVIEW, -1, 0)
            'resize window to fit in picturebox
            SetWindowPos(hHwnd, HWND_BOTTOM, 0, 0, _
                picCapture.Width, picCapture.Height, SWP_NOMOVE Or SWP_NOZORDER)
            btnSaveAndClose.Enabled = True
            btnStopPreview.Enabled = True
            btnStartPreview.Enabled = False
        Else
            ' error connecting to device
            ' close window
            DestroyWindow(hHwnd)
            btnSaveAndClose.Enabled = False
        End If

    End Sub

    Private Sub LoadDeviceList()

        lstDevices.Items.Clear()

        ' Retrieve the names and version from the registry and
        ' dump into the listbox
        Dim bReturn As Boolean
        ' Space(100) gives buffers of 100 characters to match the cbName and cbVer sizes passed to
        ' the driver call. Trim removes the padding around the returned name.
        Dim strName As String = Space(100)
        Dim strVer As String = Space(100)
        Dim x As Integer = 0

        ' Queries index 0, 1, 2 and so on until the call fails. For example, with two drivers,
        ' indexes 0 and 1 add names and index 2 returns False and stops the loop.
        Do
            bReturn = capGetDriverDescriptionA(x, strName, 100, strVer, 100)
            If bReturn = True Then lstDevices.Items.Add(strName.Trim)
            x = x + 1
        Loop Until bReturn = False

    End Sub
    ''' <summary>
    ''' Disconnects the driver and then destroys the window. It leaves the buttons unchanged, and
    ''' each caller sets them.
    ''' </summary>
    Private Sub ClosePreviewWindow()

        SendMessage(hHwnd, WM_CAP_DRIVER_DISCONNECT, iDevice, 0)
        DestroyWindow(hHwnd)

    End Sub


    Private Sub btnStartPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartPreview.Click

        iDevice = lstDevices.SelectedIndex

        ' Open it
        OpenPreviewWindow()

    End Sub

    Private Sub btnStopPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopPreview.Click

        ClosePreviewWindow()

        btnSaveAndClose.Enabled = False
        btnStartPreview.Enabled = True
        btnStopPreview.Enabled = False

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' btnStopPreview.Enabled serves as the "preview running" flag, because only a successful
    ''' connect sets it to True.
    ''' </summary>
    Private Sub frmToolsWebcam_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Close, Escape and the title bar all end here, so a running preview is stopped first.
        If btnStopPreview.Enabled Then btnStopPreview_Click(sender, e)

    End Sub

    ''' <summary>
    ''' If the clipboard holds no bitmap, nothing is shown or saved, the preview keeps running, and
    ''' the form still closes.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        Dim img As System.Drawing.Image
        Dim data As IDataObject

        Try

            'copy image to clipboard
            SendMessage(hHwnd, WM_CAP_EDIT_COPY, 0, 0)

            'retrieve image for picturebox from clipboard
            data = Clipboard.GetDataObject

            If (data.GetDataPresent(GetType(System.Drawing.Bitmap))) Then
                img = CType(data.GetData(GetType(System.Drawing.Bitmap)), Image)

                'set picturebox to new image
                picCapture.Image = img

                ' The preview is stopped before the file dialog opens, so picCapture keeps showing
                ' the captured frame.
                ClosePreviewWindow()

                btnSaveAndClose.Enabled = False
                btnStopPreview.Enabled = False
                btnStartPreview.Enabled = True

                'save image to file
                If sfdImage.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The image is always written as JPEG, whatever extension the user types.
                    img.Save(sfdImage.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

                    ' Exact string match on the caller's form name. Any other value saves the file
                    ' but passes the path to no form.
                    If strPublicFrmToolsWebCamCalledFrom = "frmCustomersMod" Then
                        ' The customer form's radio buttons choose which of its three image paths
                        ' receives the file. If none is checked, no path is set, but LoadImages
                        ' still runs.
                        If frmCustomersMod.radPictureMain.Checked = True Then
                            frmCustomersMod.strImageNameMain = sfdImage.FileName
                        ElseIf frmCustomersMod.radPictureBefore.Checked = True Then
                            frmCustomersMod.strImageNameBefore = sfdImage.FileName
                        ElseIf frmCustomersMod.radPictureAfter.Checked = True Then
                            frmCustomersMod.strImageNameAfter = sfdImage.FileName
                        End If
                        frmCustomersMod.LoadImages()
                    ElseIf strPublicFrmToolsWebCamCalledFrom = "frmEmployeesMod" Then
                        frmEmployeesMod.strImageName = sfdImage.FileName
                        frmEmployeesMod.LoadImages()
                    ElseIf strPublicFrmToolsWebCamCalledFrom = "frmItemsProductsMod" Then
                        frmItemsProductsMod.strImageName = sfdImage.FileName
                        frmItemsProductsMod.LoadImages()
                    End If
                End If

            End If

            ' Closing runs FormClosing, which calls Stop only if a preview is still running.
            Me.Close()

        Catch ex As Exception

            ' On an exception Me.Close is skipped and the form stays open. The shared
            ' strPublicProcedureName is set just before LogError builds its message.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
End Class
