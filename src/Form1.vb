''' <summary>
''' Drives a card with sixteen digital inputs and sixteen digital outputs from a Windows form
''' through the PCI2312_ driver functions. Load opens a device handle for logical ID 0 and stores it
''' in hDevice. Every button handler uses that handle until FormClosed releases it. The read button
''' fills bDISts and relabels sixteen DI buttons ON or OFF. Each DO button flips its own entry in
''' bDOSts, relabels itself, and then calls PCI2312_SetDeviceDO with bDOSts(0); driver failures are
''' only reported in a message box.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' One byte per digital input channel, indices 0 to 15 matching Button_DI0 to Button_DI15; only
    ''' a value of exactly 1 is shown as ON.
    ''' </summary>
    Dim bDISts(0 To 15) As Byte
    ''' <summary>
    ''' Local record of each output channel's state, 1 for on and 0 for off. It starts all zero, so
    ''' the first click on any DO button labels it ON. The card is never read back, so the button
    ''' labels follow this array, not the hardware.
    ''' </summary>
    Dim bDOSts(0 To 15) As Byte
    Dim dwErrorCode As Int32
    Dim strDwError As String
    Dim strErrorMsg As String
    'Button()按键控件实例数组
    Dim button(0 To 15) As Button
    Dim Index As Int32
    'The XPCI-2312 PCI control card handle
    Dim hDevice As Integer
    'the logic ID of pci device
    Dim DeviceLgcID As Integer

    ''' <summary>
    ''' Refreshes all sixteen input labels from one driver read, so the labels change only when this
    ''' button is pressed.
    ''' </summary>
    Private Sub Button_ReadDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ReadDI.Click

        ' The driver receives the array's first element. If the call fails, the method only shows
        ' a message and still relabels every button from whatever bDISts already holds, so the
        ' initial zeros or earlier readings are shown.
        If PCI2312_GetDeviceDI(hDevice, bDISts(0)) = False Then
            MsgBox("PCI2312_GetDeviceDI error")
        End If

        ' The sixteen blocks below all follow the same rule. For example, if bDISts(3) holds 1,
        ' Button_DI3 reads "DI3[ON]"; if it holds 0 or any other value, it reads "DI3[OFF]".
        If bDISts(0) = 1 Then
            Button_DI0.Text = "DI0[ON]"
        Else
            Button_DI0.Text = "DI0[OFF]"
        End If

        If bDISts(1) = 1 Then
            Button_DI1.Text = "DI1[ON]"
        Else
            Button_DI1.Text = "DI1[OFF]"
        End If

        If bDISts(2) = 1 Then
            Button_DI2.Text = "DI2[ON]"
        Else
            Button_DI2.Text = "DI2[OFF]"
        End If

        If bDISts(3) = 1 Then
            Button_DI3.Text = "DI3[ON]"
        Else
            Button_DI3.Text = "DI3[OFF]"
        End If

        If bDISts(4) = 1 Then
            Button_DI4.Text = "DI4[ON]"
        Else
            Button_DI4.Text = "DI4[OFF]"
        End If

        If bDISts(5) = 1 Then
            Button_DI5.Text = "DI5[ON]"
        Else
            Button_DI5.Text = "DI5[OFF]"
        End If

        If bDISts(6) = 1 Then
            Button_DI6.Text = "DI6[ON]"
        Else
            Button_DI6.Text = "DI6[OFF]"
        End If

        If bDISts(7) = 1 Then
            Button_DI7.Text = "DI7[ON]"
        Else
            Button_DI7.Text = "DI7[OFF]"
        End If

        If bDISts(8) = 1 Then
            Button_DI8.Text = "DI8[ON]"
        Else
            Button_DI8.Text = "DI8[OFF]"
        End If

        If bDISts(9) = 1 Then
            Button_DI9.Text = "DI9[ON]"
        Else
            Button_DI9.Text = "DI9[OFF]"
        End If

        If bDISts(10) = 1 Then
            Button_DI10.Text = "DI10[ON]"
        Else
            Button_DI10.Text = "DI10[OFF]"
        End If


        If bDISts(11) = 1 Then
            Button_DI11.Text = "DI11[ON]"
        Else
            Button_DI11.Text = "DI11[OFF]"
        End If

        If bDISts(12) = 1 Then
            Button_DI12.Text = "DI12[ON]"
        Else
            Button_DI12.Text = "DI12[OFF]"
        End If

        If bDISts(13) = 1 Then
            Button_DI13.Text = "DI13[ON]"
        Else
            Button_DI13.Text = "DI13[OFF]"
        End If

        If bDISts(14) = 1 Then
            Button_DI14.Text = "DI14[ON]"
        Else
            Button_DI14.Text = "DI14[OFF]"
        End If

        If bDISts(15) = 1 Then
            Button_DI15.Text = "DI15[ON]"
        Else
            Button_DI15.Text = "DI15[OFF]"
        End If

    End Sub

    ''' <summary>
    ''' Opens the card before any button can be used, so every handler can rely on hDevice being
    ''' set.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '==================================================================================
        'Create device handle by the logic id of device,it's configed by PCI2312Config.exe
        '==================================================================================
        DeviceLgcID = 0
        ' The logical ID picks which configured card to open. A return of -1 marks failure, and
        ' the other handlers use whatever value is stored here.
        hDevice = PCI2312_CreateDevice(DeviceLgcID)
        If hDevice = -1 Then
            MsgBox("PCI2312_CreateDevice error")
            ' Leaving here keeps hDevice at -1. FormClosed tests for that value so that it never
            ' tries to release a handle that was never created.
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Runs once as the form closes, and this is the only place where the handle is given back.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Matches the -1 failure value that Form1_Load stores.
        If (hDevice = -1) Then
            Exit Sub
        End If

        ' A failed release is reported, but the form is already closed at this point, so shutdown
        ' carries on.
        If (PCI2312_ReleaseDevice(hDevice) = False) Then
            MsgBox("PCI2312_ReleaseDevice Error...")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Every DO handler uses this toggle. It tests the stored state, writes the opposite label and
    ''' value, and then calls the driver. For example, if bDOSts(0) is 0, the label becomes
    ''' "DO0[ON]" and the value 1; the next click gives "DO0[OFF]" and 0. The label and array change
    ''' before the call, so they keep the new state even if the driver reports an error.
    ''' </summary>
    Private Sub Button_DO0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO0.Click
        If (bDOSts(0) = 1) Then
            Button_DO0.Text = "DO0[OFF]"
            bDOSts(0) = 0
        Else
            Button_DO0.Text = "DO0[ON]"
            bDOSts(0) = 1
        End If

        ' A zero result counts as failure and is only shown in a message. Neither the label nor
        ' bDOSts is reverted.
        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Toggles only bDOSts(1) and this button's label; the driver argument is the same as in every
    ''' other DO handler.
    ''' </summary>
    Private Sub Button_DO1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO1.Click

        If (bDOSts(1) = 1) Then
            Button_DO1.Text = "DO1[OFF]"
            bDOSts(1) = 0
        Else
            Button_DO1.Text = "DO1[ON]"
            bDOSts(1) = 1
        End If

        ' The driver receives bDOSts(0), the same element passed by each DO handler from DO0 to
        ' DO15.
        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as Button_DO0_Click, applied to index 2.
    ''' </summary>
    Private Sub Button_DO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO2.Click
        If (bDOSts(2) = 1) Then
            Button_DO2.Text = "DO2[OFF]"
            bDOSts(2) = 0
        Else
            Button_DO2.Text = "DO2[ON]"
            bDOSts(2) = 1
        End If


        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 3.
    ''' </summary>
    Private Sub Button_DO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO3.Click
        If (bDOSts(3) = 1) Then
            Button_DO3.Text = "DO3[OFF]"
            bDOSts(3) = 0
        Else
            Button_DO3.Text = "DO3[ON]"
            bDOSts(3) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 4.
    ''' </summary>
    Private Sub Button_DO4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO4.Click
        If (bDOSts(4) = 1) Then
            Button_DO4.Text = "DO4[OFF]"
            bDOSts(4) = 0
        Else
            Button_DO4.Text = "DO4[ON]"
            bDOSts(4) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 5.
    ''' </summary>
    Private Sub Button_DO5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO5.Click
        If (bDOSts(5) = 1) Then
            Button_DO5.Text = "DO5[OFF]"
            bDOSts(5) = 0
        Else
            Button_DO5.Text = "DO5[ON]"
            bDOSts(5) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 6.
    ''' </summary>
    Private Sub Button_DO6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO6.Click
        If (bDOSts(6) = 1) Then
            Button_DO6.Text = "DO6[OFF]"
            bDOSts(6) = 0
        Else
            Button_DO6.Text = "DO6[ON]"
            bDOSts(6) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 7.
    ''' </summary>
    Private Sub Button_DO7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO7.Click
        If (bDOSts(7) = 1) Then
            Button_DO7.Text = "DO7[OFF]"
            bDOSts(7) = 0
        Else
            Button_DO7.Text = "DO7[ON]"
            bDOSts(7) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 8.
    ''' </summary>
    Private Sub Button_DO8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO8.Click
        If (bDOSts(8) = 1) Then
            Button_DO8.Text = "DO8[OFF]"
            bDOSts(8) = 0
        Else
            Button_DO8.Text = "DO8[ON]"
            bDOSts(8) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 9.
    ''' </summary>
    Private Sub Button_DO9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO9.Click
        If (bDOSts(9) = 1) Then
            Button_DO9.Text = "DO9[OFF]"
            bDOSts(9) = 0
        Else
            Button_DO9.Text = "DO9[ON]"
            bDOSts(9) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 10.
    ''' </summary>
    Private Sub Button_DO10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO10.Click
        If (bDOSts(10) = 1) Then
            Button_DO10.Text = "DO10[OFF]"
            bDOSts(10) = 0
        Else
            Button_DO10.Text = "DO10[ON]"
            bDOSts(10) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 11.
    ''' </summary>
    Private Sub Button_DO11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO11.Click
        If (bDOSts(11) = 1) Then
            Button_DO11.Text = "DO11[OFF]"
            bDOSts(11) = 0
        Else
            Button_DO11.Text = "DO11[ON]"
            bDOSts(11) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 12.
    ''' </summary>
    Private Sub Button_DO12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO12.Click
        If (bDOSts(12) = 1) Then
            Button_DO12.Text = "DO12[OFF]"
            bDOSts(12) = 0
        Else
            Button_DO12.Text = "DO12[ON]"
            bDOSts(12) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 13.
    ''' </summary>
    Private Sub Button_DO13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO13.Click
        If (bDOSts(13) = 1) Then
            Button_DO13.Text = "DO13[OFF]"
            bDOSts(13) = 0
        Else
            Button_DO13.Text = "DO13[ON]"
            bDOSts(13) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, applied to index 14.
    ''' </summary>
    Private Sub Button_DO14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO14.Click
        If (bDOSts(14) = 1) Then
            Button_DO14.Text = "DO14[OFF]"
            bDOSts(14) = 0
        Else
            Button_DO14.Text = "DO14[ON]"
            bDOSts(14) = 1
        End If

        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub

    ''' <summary>
    ''' Last of the sixteen DO handlers: it flips bDOSts(15) and the Button_DO15 label, following
    ''' the same order as the others.
    ''' </summary>
    Private Sub Button_DO15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DO15.Click
        If (bDOSts(15) = 1) Then
            Button_DO15.Text = "DO15[OFF]"
            bDOSts(15) = 0
        Else
            Button_DO15.Text = "DO15[ON]"
            bDOSts(15) = 1
        End If

        ' As in the other handlers, this call runs even if Form1_Load failed, and then it receives
        ' the stored -1 handle.
        If PCI2312_SetDeviceDO(hDevice, bDOSts(0)) = 0 Then
            MsgBox("PCI2312_SetDeviceDO Error...")
        End If
    End Sub
End Class
