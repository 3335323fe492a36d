' Drives two dongle ActiveX controls from one tabbed form, AxTiny1 across three tabs (direct, HID
' and network) and AxTinyPlusCtrl1 for a single-key panel. Each AxTiny1 tab is a chain of buttons:
' an action button (INITIALIZE, FIRST_TINY_HID or SET_SERVER_IP, then the user-key and info steps)
' enables an error-check button. The error-check button reads TinyErrCode, shows it beside
' GetSuitableMsg's text, and on code 0 unlocks the next step or the read/write controls. Read
' handlers copy a control property or HID getter into a text box. Write handlers copy the box
' back, guarding numeric boxes with ConvertsToNumber before CInt. tabControl1_Click disables the
' chain of the selected tab, so its steps have to be walked again from the start.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns off every get, edit and set control of the HID tab, including ENABLE_AUTO_CHECK_HID
    ''' but not DESABLE_AUTO_CHECK_HID, NEXT_TINY_HID or the error-check controls.
    ''' GET_ERROR_HID2_Click calls it when NextTinyHID ends with a nonzero code, so no HID value can
    ''' be read or written until a later check returns 0.
    ''' </summary>
    Public Sub DisableControlsHID()
        GET_SERIAL_NBR_HID.Enabled = False
        GET_COUNTER_HID.Enabled = False
        GET_DATA_HID.Enabled = False
        GET_MAX_NT_USER_HID.Enabled = False
        GET_NT_USER_HID.Enabled = False
        ENABLE_AUTO_CHECK_HID.Enabled = False
        GET_SPECIAL_ID_HID.Enabled = False
        GET_TIMER_HID.Enabled = False

        EDIT_COUNTER_HID.Enabled = False
        EDIT_DATA_PARTITION_HID.Enabled = False
        EDIT_MAX_NT_USER_HID.Enabled = False
        EDIT_NT_USER_HID.Enabled = False
        EDIT_SERIAL_NBR_HID.Enabled = False
        EDIT_SPECIAL_ID_HID.Enabled = False
        EDIT_TIMER_HID.Enabled = False

        SET_TIMER_HID.Enabled = False
        SET_COUNTER_HID.Enabled = False
        SET_DATA_HID.Enabled = False
        SET_NT_USER_HID.Enabled = False
    End Sub

    ''' <summary>
    ''' First step of the direct-tab chain: the error-check button is enabled only after Initialize
    ''' has been set, so its reading of TinyErrCode reflects this attempt.
    ''' </summary>
    Private Sub INITIALIZE_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.Initialize = True
        GET_TINY_ERR.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the code from initialization and then enables the user-key entry whatever that code
    ''' is. Unlike the later checks, it does not require 0 before letting the user go on.
    ''' </summary>
    Private Sub GET_TINY_ERR_Click(sender As System.Object, e As System.EventArgs)
        EDIT_ERROR_NBR.Enabled = True
        MSG2.Enabled = True
        EDIT_ERROR_NBR.Text = AxTiny1.TinyErrCode
        MSG2.Text = GetSuitableMsg(AxTiny1.TinyErrCode)
        MSG.Enabled = True
        EDIT_USER_KEY.Enabled = True
        SET_USER_KEY.Enabled = True
    End Sub

    ''' <summary>
    ''' The key is handed over as typed, an empty box included. Whether it was accepted is only seen
    ''' after SHOW_INFO and the second error check.
    ''' </summary>
    Private Sub SET_USER_KEY_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.UserPassWord = EDIT_USER_KEY.Text
        SHOW_INFO.Enabled = True
    End Sub

    ''' <summary>
    ''' Setting ShowTinyInfo is the step whose result GET_ERROR2 reports, which is why that button
    ''' is enabled only here.
    ''' </summary>
    Private Sub SHOW_INFO_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.ShowTinyInfo = True
        GET_ERROR2.Enabled = True
    End Sub

    ''' <summary>
    ''' Second check of the direct chain. EnableControls runs only on code 0; a nonzero code
    ''' disables nothing, so controls enabled by an earlier success stay enabled.
    ''' </summary>
    Private Sub GET_ERROR2_Click(sender As System.Object, e As System.EventArgs)
        EDIT_ERROR_NBR2.Enabled = True
        MSG3.Enabled = True
        EDIT_ERROR_NBR2.Text = AxTiny1.TinyErrCode
        MSG3.Text = GetSuitableMsg(AxTiny1.TinyErrCode)
        ' TinyErrCode is read again here rather than reused, so the test uses whatever the
        ' property returns at this moment.
        If AxTiny1.TinyErrCode = 0 Then
            EnableControls()
        End If
    End Sub

    ''' <summary>
    ''' The get handlers on this tab copy a property straight into its box and read no error code,
    ''' so a failed read shows whatever the control returns.
    ''' </summary>
    Private Sub GET_SERIAL_NBR_Click(sender As System.Object, e As System.EventArgs)
        EDIT_SERIAL_NBR.Text = AxTiny1.SerialNumber
    End Sub

    Private Sub GET_SPECIAL_ID_Click(sender As System.Object, e As System.EventArgs)
        EDIT_SPECIAL_ID.Text = AxTiny1.SpecialID
    End Sub

    Private Sub GET_DATA_Click(sender As System.Object, e As System.EventArgs)
        EDIT_DATA_PARTITION.Text = AxTiny1.DataPartition
    End Sub

    ''' <summary>
    ''' After the write, TinyErrCode decides the warning. Code 2 shows the message asking for the
    ''' read/write user key. Any other code, 0 included, clears the label, so a warning from an
    ''' earlier refused write does not linger. SET_NT_USER, SET_TIMER and SET_COUNTER follow the
    ''' same pattern.
    ''' </summary>
    Private Sub SET_DATA_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.DataPartition = EDIT_DATA_PARTITION.Text
        If AxTiny1.TinyErrCode = 2 Then
            ERR_FOR_SETTING.Text = "For Setting You Have to Enter Read/Write User Key"
        Else
            ERR_FOR_SETTING.Text = ""
        End If
    End Sub

    Private Sub GET_MAX_NT_USER_Click(sender As System.Object, e As System.EventArgs)
        EDIT_MAX_NT_USER.Text = AxTiny1.NTUserMax
    End Sub

    Private Sub GET_NT_USER_Click(sender As System.Object, e As System.EventArgs)
        EDIT_NT_USER.Text = AxTiny1.NTUser
    End Sub

    Private Sub SET_NT_USER_Click(sender As System.Object, e As System.EventArgs)
        ' Text that CInt rejects shows a message instead. The dongle is written only when the field
        ' parses.
        If Not ConvertsToNumber(EDIT_NT_USER.Text) Then Exit Sub
        ' CInt rounds half to even. If a decimal such as "2.5" gets past the guard it is stored as
        ' 2, while "3.5" becomes 4.
        AxTiny1.NTUser = CInt(EDIT_NT_USER.Text)
        If AxTiny1.TinyErrCode = 2 Then
            ERR_FOR_SETTING.Text = "For Setting You Have to Enter Read/Write User Key"
        Else
            ERR_FOR_SETTING.Text = ""
        End If
    End Sub

    Private Sub GET_TIMER_Click(sender As System.Object, e As System.EventArgs)
        EDIT_TIMER.Text = AxTiny1.Timer
    End Sub

    Private Sub SET_TIMER_Click(sender As System.Object, e As System.EventArgs)
        ' Exiting here happens before ERR_FOR_SETTING is touched, so the label keeps whatever text
        ' the previous write left.
        If Not ConvertsToNumber(EDIT_TIMER.Text) Then Exit Sub
        AxTiny1.Timer = CInt(EDIT_TIMER.Text)
        If AxTiny1.TinyErrCode = 2 Then
            ERR_FOR_SETTING.Text = "For Setting You Have to Enter Read/Write User Key"
        Else
            ERR_FOR_SETTING.Text = ""
        End If
    End Sub

    Private Sub GET_COUNTER_Click(sender As System.Object, e As System.EventArgs)
        EDIT_COUNTER.Text = AxTiny1.Counter
    End Sub

    Private Sub SET_COUNTER_Click(sender As System.Object, e As System.EventArgs)
        If Not ConvertsToNumber(EDIT_COUNTER.Text) Then Exit Sub
        AxTiny1.Counter = CInt(EDIT_COUNTER.Text)
        If AxTiny1.TinyErrCode = 2 Then
            ERR_FOR_SETTING.Text = "For Setting You Have to Enter Read/Write User Key"
        Else
            ERR_FOR_SETTING.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The enable and disable buttons toggle each other, so after either click only the opposite
    ''' one can be pressed. The control's AutoCheckingTiny flag is set before the buttons change.
    ''' </summary>
    Private Sub ENABLE_AUTO_CHECK_Click(sender As System.Object, e As System.EventArgs) Handles ENABLE_AUTO_CHECK.Click
        AxTiny1.AutoCheckingTiny = True
        DESABLE_AUTO_CHECK.Enabled = True
        ENABLE_AUTO_CHECK.Enabled = False
    End Sub

    Private Sub DESABLE_AUTO_CHECK_Click(sender As System.Object, e As System.EventArgs) Handles DESABLE_AUTO_CHECK.Click
        AxTiny1.AutoCheckingTiny = False
        DESABLE_AUTO_CHECK.Enabled = False
        ENABLE_AUTO_CHECK.Enabled = True
    End Sub

    ''' <summary>
    ''' The HID chain takes the user key as an argument to FirstTinyHID rather than through
    ''' UserPassWord. The first error check is enabled only after that call returns.
    ''' </summary>
    Private Sub FIRST_TINY_HID_Click(sender As System.Object, e As System.EventArgs) Handles FIRST_TINY_HID.Click
        AxTiny1.FirstTinyHID(EDIT_USER_KEY_HID.Text)
        GET_ERROR_HID.Enabled = True
    End Sub

    ''' <summary>
    ''' Code 0 unlocks both NEXT_TINY_HID and the HID read/write controls. A nonzero code leaves
    ''' them in whatever state they were already in.
    ''' </summary>
    Private Sub GET_ERROR_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_ERROR_HID.Click
        EDIT_ERROR_NBR_HID.Enabled = True
        PM2.Enabled = True
        EDIT_ERROR_NBR_HID.Text = AxTiny1.TinyErrCode
        PM2.Text = GetSuitableMsg(AxTiny1.TinyErrCode)
        If AxTiny1.TinyErrCode = 0 Then
            NEXT_TINY_HID.Enabled = True
            EnableControlsHID()
        End If
    End Sub

    ''' <summary>
    ''' Moving to another HID key does not by itself change which controls are enabled; only
    ''' GET_ERROR_HID2 reacts to the outcome.
    ''' </summary>
    Private Sub NEXT_TINY_HID_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.NextTinyHID()
        GET_ERROR_HID2.Enabled = True
    End Sub

    Private Sub GET_ERROR_HID2_Click(sender As System.Object, e As System.EventArgs)
        EDIT_ERROR_NBR_HID2.Enabled = True
        PM3.Enabled = True
        EDIT_ERROR_NBR_HID2.Text = AxTiny1.TinyErrCode
        PM3.Text = GetSuitableMsg(AxTiny1.TinyErrCode)

        ' Unlike the first HID check, this one enables or disables the read/write controls in both
        ' directions. The controls therefore follow the result of the latest NextTinyHID; for
        ' example, code 3 disables them and a later 0 re-enables them.
        If AxTiny1.TinyErrCode <> 0 Then
            DisableControlsHID()
        Else
            EnableControlsHID()
        End If

    End Sub


    ''' <summary>
    ''' HID reads go through getter methods rather than properties, and none of these handlers reads
    ''' TinyErrCode afterward.
    ''' </summary>
    Private Sub GET_SERIAL_NBR_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_SERIAL_NBR_HID.Click
        EDIT_SERIAL_NBR_HID.Text = AxTiny1.GetSerialNumberHID()
    End Sub

    Private Sub GET_SPECIAL_ID_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_SPECIAL_ID_HID.Click
        EDIT_SPECIAL_ID_HID.Text = AxTiny1.GetSpecialIDHID()
    End Sub

    Private Sub GET_DATA_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_DATA_HID.Click
        EDIT_DATA_PARTITION_HID.Text = AxTiny1.GetDataPartitionHID(0, 150)
    End Sub

    ''' <summary>
    ''' The box text is written as is with no error-code check, so nothing on this tab reports a
    ''' refused write.
    ''' </summary>
    Private Sub SET_DATA_HID_Click(sender As System.Object, e As System.EventArgs) Handles SET_DATA_HID.Click
        AxTiny1.SetDataPartitionHID(EDIT_DATA_PARTITION_HID.Text)
    End Sub

    Private Sub GET_MAX_NT_USER_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_MAX_NT_USER_HID.Click
        EDIT_MAX_NT_USER_HID.Text = AxTiny1.GetMAXNTHID()
    End Sub

    Private Sub GET_NT_USER_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_NT_USER_HID.Click
        EDIT_NT_USER_HID.Text = AxTiny1.GetUserNTHID()
    End Sub

    Private Sub SET_NT_USER_HID_Click(sender As System.Object, e As System.EventArgs) Handles SET_NT_USER_HID.Click
        ' No TinyErrCode check follows this write on the HID tab either, so a failure is not
        ' shown.
        If Not ConvertsToNumber(EDIT_NT_USER_HID.Text) Then Exit Sub
        AxTiny1.NTUser = CInt(EDIT_NT_USER_HID.Text)
    End Sub

    Private Sub GET_TIMER_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_TIMER_HID.Click
        EDIT_TIMER_HID.Text = AxTiny1.GetTimerHID()
    End Sub

    Private Sub SET_TIMER_HID_Click(sender As System.Object, e As System.EventArgs) Handles SET_TIMER_HID.Click
        ' Non-numeric text shows a message instead, so the HID timer is written only when the box
        ' holds a whole number.
        If Not ConvertsToNumber(EDIT_TIMER_HID.Text) Then Exit Sub
        ' SetTimerHID receives the CInt result, rounded half to even as on the direct tab.
        AxTiny1.SetTimerHID(CInt(EDIT_TIMER_HID.Text))
    End Sub

    Private Sub GET_COUNTER_HID_Click(sender As System.Object, e As System.EventArgs) Handles GET_COUNTER_HID.Click
        EDIT_COUNTER_HID.Text = AxTiny1.GetCounterHID()
    End Sub

    Private Sub SET_COUNTER_HID_Click(sender As System.Object, e As System.EventArgs) Handles SET_COUNTER_HID.Click
        If Not ConvertsToNumber(EDIT_COUNTER_HID.Text) Then Exit Sub
        AxTiny1.SetCounterHID(CInt(EDIT_COUNTER_HID.Text))
    End Sub

    ''' <summary>
    ''' Same toggle as the direct tab, but through SetAutoCheckingTinyHID instead of a property.
    ''' </summary>
    Private Sub ENABLE_AUTO_CHECK_HID_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.SetAutoCheckingTinyHID(True)
        DESABLE_AUTO_CHECK_HID.Enabled = True
        ENABLE_AUTO_CHECK_HID.Enabled = False
    End Sub

    Private Sub DESABLE_AUTO_CHECK_HID_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.SetAutoCheckingTinyHID(False)
        DESABLE_AUTO_CHECK_HID.Enabled = False
        ENABLE_AUTO_CHECK_HID.Enabled = True
    End Sub

    Private Sub SET_SERVER_IP_Click(sender As System.Object, e As System.EventArgs)
        ' Only an exactly empty box is rejected; it turns NET_PM red and leaves NETWORK_INIT as it
        ' was. Text of spaces alone counts as non-empty, so it is sent as ServerIP and unlocks
        ' initialization.
        If EDIT_SERVER_IP.Text = "" Then
            NET_PM.BackColor = Color.Red
        Else
            NET_PM.BackColor = Color.White
            AxTiny1.ServerIP = EDIT_SERVER_IP.Text
            NETWORK_INIT.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Network initialization runs against the ServerIP set just before. Its result is only seen
    ''' through GET_ERROR_NET.
    ''' </summary>
    Private Sub NETWORK_INIT_Click(sender As System.Object, e As System.EventArgs)
        AxTiny1.NetWorkINIT = True
        GET_ERROR_NET.Enabled = True
    End Sub

    Private Sub GET_ERROR_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_ERROR_NET.Click
        EDIT_ERROR_NBR_NET.Enabled = True
        NET_PM2.Enabled = True
        EDIT_ERROR_NBR_NET.Text = AxTiny1.TinyErrCode
        NET_PM2.Text = GetSuitableMsg(AxTiny1.TinyErrCode)
        ' Code 0 unlocks the network user-key entry. A nonzero code leaves it disabled after a tab
        ' reset, so the user must go back to SET_SERVER_IP.
        If AxTiny1.TinyErrCode = 0 Then
            NET_PM3.Enabled = True
            EDIT_USER_KEY_NET.Enabled = True
            SET_USER_KEY_NET.Enabled = True
        End If
    End Sub

    Private Sub SET_USER_KEY_NET_Click(sender As System.Object, e As System.EventArgs) Handles SET_USER_KEY_NET.Click
        ' Same key step as the direct tab, written to the same AxTiny1 instance that serves all
        ' three tabs.
        AxTiny1.UserPassWord = EDIT_USER_KEY_NET.Text
        SHOW_INFO_NET.Enabled = True
    End Sub

    Private Sub SHOW_INFO_NET_Click(sender As System.Object, e As System.EventArgs) Handles SHOW_INFO_NET.Click
        AxTiny1.ShowTinyInfo = True
        GET_ERROR_NET2.Enabled = True
    End Sub

    Private Sub GET_ERROR_NET2_Click(sender As System.Object, e As System.EventArgs) Handles GET_ERROR_NET2.Click
        EDIT_ERROR_NBR_NET2.Enabled = True
        NET_PM4.Enabled = True
        EDIT_ERROR_NBR_NET2.Text = AxTiny1.TinyErrCode
        NET_PM4.Text = GetSuitableMsg(AxTiny1.TinyErrCode)
        ' Network read/write controls are unlocked only on code 0 through EnableControlsNet. A
        ' nonzero code disables nothing.
        If AxTiny1.TinyErrCode = 0 Then
            EnableControlsNet()
        End If
    End Sub

    Private Sub GET_SERIAL_NBR_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_SERIAL_NBR_NET.Click
        ' The network tab reads the same AxTiny1 properties as the direct tab (SerialNumber,
        ' SpecialID, DataPartition, Timer, Counter).
        EDIT_SERIAL_NBR_NET.Text = AxTiny1.SerialNumber
    End Sub

    Private Sub GET_SPECIAL_ID_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_SPECIAL_ID_NET.Click
        EDIT_SPECIAL_ID_NET.Text = AxTiny1.SpecialID
    End Sub

    Private Sub GET_DATA_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_DATA_NET.Click
        EDIT_DATA_NET.Text = AxTiny1.DataPartition
    End Sub

    Private Sub SET_DATA_NET_Click(sender As System.Object, e As System.EventArgs) Handles SET_DATA_NET.Click
        ' Unlike SET_DATA on the direct tab, no TinyErrCode check follows, so a refused write
        ' leaves no message.
        AxTiny1.DataPartition = EDIT_DATA_NET.Text
    End Sub


    Private Sub GET_MAX_NT_USER_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_MAX_NT_USER_NET.Click
        EDIT_MAX_NT_USER_NET.Text = AxTiny1.NTUserMax
    End Sub

    Private Sub GET_NT_USER_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_NT_USER_NET.Click
        ' The network tab fills its NT-user box from OnLineUsers, not from NTUser as the other two
        ' tabs do.
        EDIT_NT_USER_NET.Text = AxTiny1.OnLineUsers
    End Sub


    Private Sub GET_TIMER_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_TIMER_NET.Click
        EDIT_TIMER_NET.Text = AxTiny1.Timer
    End Sub

    Private Sub SET_TIMER_NET_Click(sender As System.Object, e As System.EventArgs) Handles SET_TIMER_NET.Click
        ' Network writes share the ConvertsToNumber guard but, like this tab's data write, read no
        ' error code afterward.
        If Not ConvertsToNumber(EDIT_TIMER_NET.Text) Then Exit Sub
        AxTiny1.Timer = CInt(EDIT_TIMER_NET.Text)
    End Sub

    Private Sub GET_COUNTER_NET_Click(sender As System.Object, e As System.EventArgs) Handles GET_COUNTER_NET.Click
        EDIT_COUNTER_NET.Text = AxTiny1.Counter
    End Sub

    Private Sub SET_COUNTER_NET_Click(sender As System.Object, e As System.EventArgs) Handles SET_COUNTER_NET.Click
        If Not ConvertsToNumber(EDIT_COUNTER_NET.Text) Then Exit Sub
        AxTiny1.Counter = CInt(EDIT_COUNTER_NET.Text)
    End Sub

    ''' <summary>
    ''' Resets only the chain of the selected tab: index 0 is the direct tab, 1 the HID tab and 2
    ''' the network tab. Any other index changes nothing. The first button of each chain
    ''' (INITIALIZE, FIRST_TINY_HID, SET_SERVER_IP) is not touched, so it stays as the way back in.
    ''' </summary>
    Private Sub tabControl1_Click(sender As System.Object, e As System.EventArgs)
        If tabControl1.SelectedIndex = 0 Then
            GET_SERIAL_NBR.Enabled = False
            GET_COUNTER.Enabled = False
            GET_DATA.Enabled = False
            GET_MAX_NT_USER.Enabled = False
            GET_NT_USER.Enabled = False
            ENABLE_AUTO_CHECK.Enabled = False
            GET_SPECIAL_ID.Enabled = False
            GET_TIMER.Enabled = False

            EDIT_COUNTER.Enabled = False
            EDIT_DATA_PARTITION.Enabled = False
            EDIT_MAX_NT_USER.Enabled = False
            EDIT_NT_USER.Enabled = False
            EDIT_SERIAL_NBR.Enabled = False
            EDIT_SPECIAL_ID.Enabled = False
            EDIT_TIMER.Enabled = False

            SET_TIMER.Enabled = False
            SET_COUNTER.Enabled = False
            SET_DATA.Enabled = False
            SET_NT_USER.Enabled = False

            ' Disabling GET_TINY_ERR with the rest means the direct chain can be re-entered only
            ' through INITIALIZE_Click.
            GET_TINY_ERR.Enabled = False
            EDIT_ERROR_NBR.Enabled = False
            EDIT_ERROR_NBR2.Enabled = False
            MSG2.Enabled = False
            MSG3.Enabled = False
            MSG.Enabled = False
            EDIT_USER_KEY.Enabled = False
            SET_USER_KEY.Enabled = False
            SHOW_INFO.Enabled = False
            GET_ERROR2.Enabled = False

        ElseIf tabControl1.SelectedIndex = 1 Then

            GET_SERIAL_NBR_HID.Enabled = False
            GET_COUNTER_HID.Enabled = False
            GET_DATA_HID.Enabled = False
            GET_MAX_NT_USER_HID.Enabled = False
            GET_NT_USER_HID.Enabled = False
            ENABLE_AUTO_CHECK_HID.Enabled = False
            GET_SPECIAL_ID_HID.Enabled = False
            GET_TIMER_HID.Enabled = False

            EDIT_COUNTER_HID.Enabled = False
            EDIT_DATA_PARTITION_HID.Enabled = False
            EDIT_MAX_NT_USER_HID.Enabled = False
            EDIT_NT_USER_HID.Enabled = False
            EDIT_SERIAL_NBR_HID.Enabled = False
            EDIT_SPECIAL_ID_HID.Enabled = False
            EDIT_TIMER_HID.Enabled = False

            SET_TIMER_HID.Enabled = False
            SET_COUNTER_HID.Enabled = False
            SET_DATA_HID.Enabled = False
            SET_NT_USER_HID.Enabled = False

            ' NEXT_TINY_HID goes off as well, so stepping to another HID key again needs a fresh
            ' FirstTinyHID and a check that returns 0.
            NEXT_TINY_HID.Enabled = False
            PM3.Enabled = False
            PM2.Enabled = False
            EDIT_ERROR_NBR_HID2.Enabled = False
            EDIT_ERROR_NBR_HID.Enabled = False
            GET_ERROR_HID2.Enabled = False
            GET_ERROR_HID.Enabled = False

        ElseIf tabControl1.SelectedIndex = 2 Then

            GET_SERIAL_NBR_NET.Enabled = False
            GET_COUNTER_NET.Enabled = False
            GET_DATA_NET.Enabled = False
            GET_MAX_NT_USER_NET.Enabled = False
            GET_NT_USER_NET.Enabled = False
            GET_SPECIAL_ID_NET.Enabled = False
            GET_TIMER_NET.Enabled = False

            EDIT_COUNTER_NET.Enabled = False
            EDIT_DATA_NET.Enabled = False
            EDIT_MAX_NT_USER_NET.Enabled = False
            EDIT_NT_USER_NET.Enabled = False
            EDIT_SERIAL_NBR_NET.Enabled = False
            EDIT_SPECIAL_ID_NET.Enabled = False
            EDIT_TIMER_NET.Enabled = False

            SET_TIMER_NET.Enabled = False
            SET_COUNTER_NET.Enabled = False
            SET_DATA_NET.Enabled = False
            ' NETWORK_INIT is disabled with the rest, so SET_SERVER_IP must succeed again before
            ' initialization can run.
            NETWORK_INIT.Enabled = False

            GET_ERROR_NET.Enabled = False
            GET_ERROR_NET2.Enabled = False

            EDIT_ERROR_NBR_NET.Enabled = False
            EDIT_ERROR_NBR_NET2.Enabled = False
            NET_PM2.Enabled = False
            NET_PM3.Enabled = False
            NET_PM4.Enabled = False
            EDIT_USER_KEY_NET.Enabled = False
            SET_USER_KEY_NET.Enabled = False
            SHOW_INFO_NET.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disconnect events only show a message box. No button is disabled here, so controls stay
    ''' enabled until a tab reset or a failed check.
    ''' </summary>
    Private Sub AxTiny1_TinyDisconnect(sender As System.Object, e As System.EventArgs) Handles AxTiny1.TinyDisconnect
        MessageBox.Show("Tiny is Disconnect")
    End Sub

    Private Sub AxTiny1_TinyHIDDidconnect(sender As System.Object, e As System.EventArgs) Handles AxTiny1.TinyHIDDidconnect
        MessageBox.Show("TinyHID is Disconnect")
    End Sub


    ''' <summary>
    ''' The error-code button is turned off while FindFirstTPlus runs with the user key and both
    ''' safe-key boxes, and turned back on after the call returns. If the call throws, it stays
    ''' disabled.
    ''' </summary>
    Private Sub connectsingle_btn_Click(sender As System.Object, e As System.EventArgs) Handles connectsingle_btn.Click
        geterrorcode_btn.Enabled = False
        Me.AxTinyPlusCtrl1.FindFirstTPlus(userkeysingle_txt.Text, safekey1_txt.Text, safekey2_txt.Text)
        geterrorcode_btn.Enabled = True

    End Sub

    Private Sub geterrorcode_btn_Click(sender As System.Object, e As System.EventArgs) Handles geterrorcode_btn.Click

        ' Code 0 shows the detected message in green and enables the three group boxes and the
        ' query controls. Codes 1 through 12 each set their own red text and disable those same
        ' controls. Any other nonzero code matches no branch and leaves the label and controls
        ' unchanged.
        If AxTinyPlusCtrl1.GetTPlusErrorCode() = 0 Then

            errorcodesingle_lbl.Text = "0,  USB dongle detect"
            errorcodesingle_lbl.ForeColor = System.Drawing.Color.Green
            groupBox1.Enabled = True
            groupBox2.Enabled = True
            groupBox3.Enabled = True
            GetQuerysingle_btn.Enabled = True
            querytxt_txt.Enabled = True

        Else

            ' Each of the following tests is a separate If that calls GetTPlusErrorCode again, so
            ' this branch makes up to twelve more calls. The text shown comes from the call that
            ' matched.
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 1 Then

                errorcodesingle_lbl.Text = "1,  'Error' lock not found"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 2 Then

                errorcodesingle_lbl.Text = "2,  'error' missing key user"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 3 Then

                errorcodesingle_lbl.Text = "3,  'Error' Lock change"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 4 Then

                errorcodesingle_lbl.Text = "4,  'error' writing"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 5 Then

                errorcodesingle_lbl.Text = "5,  'error' network init"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 6 Then

                errorcodesingle_lbl.Text = "6,  'error' send & receive"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 7 Then

                errorcodesingle_lbl.Text = "7,  'error' login permission"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 8 Then

                errorcodesingle_lbl.Text = "8,  'error' activeX listening"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 9 Then

                errorcodesingle_lbl.Text = "9,  'Error' invalid"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 10 Then

                errorcodesingle_lbl.Text = "10,  'error' invalid lock"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 11 Then

                errorcodesingle_lbl.Text = "11,  'error' shared dongle"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If
            If AxTinyPlusCtrl1.GetTPlusErrorCode() = 12 Then

                errorcodesingle_lbl.Text = "12,  'error' query invalid"
                errorcodesingle_lbl.ForeColor = System.Drawing.Color.Red
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False


            End If

        End If

    End Sub


    ''' <summary>
    ''' FindNextTPlus's result is not checked here. The user has to press the error-code button to
    ''' see whether another key was found and to update the group boxes.
    ''' </summary>
    Private Sub findnexttiny_btn_Click(sender As System.Object, e As System.EventArgs) Handles findnexttiny_btn.Click
        AxTinyPlusCtrl1.FindNextTPlus()
    End Sub
End Class
