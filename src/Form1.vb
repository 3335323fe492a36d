' Form1 holds the form's controls, including two ActiveX lock controls, and the helpers its event
' handlers call. GetSuitableMsg turns a numeric error code into a short name for display. Three
' Enable methods each switch on one group of get, edit and set controls at once, and none of them
' ever switches a control off. GetRandom draws every value from one shared generator.
' ConvertsToNumber lets a handler check a text box before converting it, so bad input shows a
' message instead of raising an exception.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents GET_ERROR_NET As System.Windows.Forms.Button
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets the form's handlers bind to this ActiveX control's events with a Handles
    ''' clause; AxTinyPlusCtrl1 below is declared the same way.
    ''' </summary>
    Friend WithEvents AxTiny1 As AxTINYLib.AxTiny
    Private WithEvents DESABLE_AUTO_CHECK As System.Windows.Forms.Button
    Private WithEvents ENABLE_AUTO_CHECK As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents geterrorcode_btn As System.Windows.Forms.Button
    Friend WithEvents querytxt_txt As System.Windows.Forms.TextBox
    Friend WithEvents GetQuerysingle_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents setdatasingle_txt As System.Windows.Forms.TextBox
    Friend WithEvents setdatasingle_btn As System.Windows.Forms.Button
    Friend WithEvents setdatasingle_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents getdatasingle_txt As System.Windows.Forms.TextBox
    Friend WithEvents getdatasingle_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents geterrcode_btn As System.Windows.Forms.Button
    Friend WithEvents findnexttiny_btn As System.Windows.Forms.Button
    Friend WithEvents errorcodesingle_lbl As System.Windows.Forms.Label
    Friend WithEvents connectsingle_btn As System.Windows.Forms.Button
    Friend WithEvents userkeysingle_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents safekey2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents safekey1_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents querynet_txt As System.Windows.Forms.TextBox
    Friend WithEvents getquerynet_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents setdatanet_txt As System.Windows.Forms.TextBox
    Friend WithEvents setdatanet_btn As System.Windows.Forms.Button
    Friend WithEvents setdatanet_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents getdatanet_txt As System.Windows.Forms.TextBox
    Friend WithEvents getdatanet_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents geterrcodenet_btn As System.Windows.Forms.Button
    Friend WithEvents connectnet_btn As System.Windows.Forms.Button
    Friend WithEvents serverip_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents userkeynet_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents AxTinyPlusCtrl1 As AxTINYLib.AxTinyPlusCtrl

    ''' <summary>
    ''' Maps each lock error code to a fixed name by exact match on 0 through 10, for example 7
    ''' gives "ErrorLoginPermission" and 0 gives "ErrorNone". Adding a new code means adding a Case
    ''' here, or it falls to the default text.
    ''' </summary>
    Public Function GetSuitableMsg(ByVal iErrNbr As Integer) As String
        Select Case iErrNbr
            Case 0
                Return "ErrorNone"
            Case 1
                Return "LockNotFound"
            Case 2
                Return "ErrorMissingKeyUser"
            Case 3
                Return "LockChange"
            Case 4
                Return "ErrorWriting"
            Case 5
                Return "ErrorNetworkInit"
            Case 6
                Return "ErrorSendRecieve"
            Case 7
                Return "ErrorLoginPermission"
            Case 8
                Return "ErrorActiveXListening"
            Case 9
                Return "ErrorInvalidData"
            Case 10
                Return "ErrorInvalidLock"
            ' Any code outside 0 to 10 lands here, including negative numbers and 11 or more, so
            ' the function always returns some text and never throws.
            Case Else
                Return "Unknown Lock"
        End Select

    End Function
    ''' <summary>
    ''' Enables the local key's controls. It only sets Enabled to True and never turns controls off,
    ''' so a later failed connection leaves them enabled.
    ''' </summary>
    Public Sub EnableControls()
        GET_SERIAL_NBR.Enabled = True
        GET_COUNTER.Enabled = True
        GET_DATA.Enabled = True
        GET_MAX_NT_USER.Enabled = True
        GET_NT_USER.Enabled = True
        ' Only ENABLE_AUTO_CHECK is switched on. DESABLE_AUTO_CHECK is not touched by this method,
        ' so it keeps whatever state it already had.
        ENABLE_AUTO_CHECK.Enabled = True
        GET_SPECIAL_ID.Enabled = True
        GET_TIMER.Enabled = True

        EDIT_COUNTER.Enabled = True
        EDIT_DATA_PARTITION.Enabled = True
        EDIT_MAX_NT_USER.Enabled = True
        EDIT_NT_USER.Enabled = True
        EDIT_SERIAL_NBR.Enabled = True
        EDIT_SPECIAL_ID.Enabled = True
        EDIT_TIMER.Enabled = True
        SET_TIMER.Enabled = True

        SET_COUNTER.Enabled = True
        SET_DATA.Enabled = True
        SET_NT_USER.Enabled = True
    End Sub
    ' One generator serves every GetRandom call, so calls close together do not repeat a
    ' time-based seed.
    Private ReadOnly Generator As System.Random = New System.Random()
    ''' <summary>
    ''' Random.Next includes Min but excludes Max, so GetRandom(1, 10) returns 1 to 9 and never 10.
    ''' GetRandom(5, 5) returns 5, and Min greater than Max throws ArgumentOutOfRangeException.
    ''' </summary>
    Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        Return Generator.Next(Min, Max)
    End Function
    ''' <summary>
    ''' Checks a number box before a set handler converts it. Text that CInt, or Convert.ToInt16
    ''' when toInt16 is True, rejects (empty, not a number or out of range) shows a message and
    ''' returns False, so the handler writes nothing instead of throwing.
    ''' </summary>
    Private Function ConvertsToNumber(ByVal text As String, Optional ByVal toInt16 As Boolean = False) As Boolean
        Try
            ' The converted value is thrown away; only whether the conversion throws matters. The
            ' two paths differ: CInt parses decimal text and rounds it, so "2.5" passes, while
            ' Convert.ToInt16 rejects "2.5". Convert.ToInt16("40000") overflows the 16-bit range
            ' and is rejected.
            Dim number As Integer = If(toInt16, Convert.ToInt16(text), CInt(text))
            Return True
        Catch
            MessageBox.Show(If(toInt16, "Enter a whole number from -32768 to 32767", "Enter a whole number"))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Works the same way as EnableControls, but for the controls with the _HID suffix: it enables
    ''' the same kinds of get, edit, set and auto-check controls and only ever sets Enabled to True.
    ''' </summary>
    Public Sub EnableControlsHID()
        GET_SERIAL_NBR_HID.Enabled = True
        GET_COUNTER_HID.Enabled = True
        GET_DATA_HID.Enabled = True
        GET_MAX_NT_USER_HID.Enabled = True
        GET_NT_USER_HID.Enabled = True
        ENABLE_AUTO_CHECK_HID.Enabled = True
        GET_SPECIAL_ID_HID.Enabled = True
        GET_TIMER_HID.Enabled = True

        EDIT_COUNTER_HID.Enabled = True
        EDIT_DATA_PARTITION_HID.Enabled = True
        EDIT_MAX_NT_USER_HID.Enabled = True
        EDIT_NT_USER_HID.Enabled = True
        EDIT_SERIAL_NBR_HID.Enabled = True
        EDIT_SPECIAL_ID_HID.Enabled = True
        EDIT_TIMER_HID.Enabled = True
        SET_TIMER_HID.Enabled = True

        SET_COUNTER_HID.Enabled = True
        SET_DATA_HID.Enabled = True
        SET_NT_USER_HID.Enabled = True
    End Sub

    ''' <summary>
    ''' Covers the controls with the _NET suffix. Unlike the local and HID groups, it enables no
    ''' auto-check button and no NT user set button, and its data edit control is EDIT_DATA_NET.
    ''' Like the others, it never disables anything.
    ''' </summary>
    Public Sub EnableControlsNet()
        GET_SERIAL_NBR_NET.Enabled = True
        GET_COUNTER_NET.Enabled = True
        GET_DATA_NET.Enabled = True
        GET_MAX_NT_USER_NET.Enabled = True
        GET_NT_USER_NET.Enabled = True
        GET_SPECIAL_ID_NET.Enabled = True
        GET_TIMER_NET.Enabled = True

        EDIT_COUNTER_NET.Enabled = True
        EDIT_DATA_NET.Enabled = True
        EDIT_MAX_NT_USER_NET.Enabled = True
        EDIT_NT_USER_NET.Enabled = True
        EDIT_SERIAL_NBR_NET.Enabled = True
        EDIT_SPECIAL_ID_NET.Enabled = True
        EDIT_TIMER_NET.Enabled = True
        SET_TIMER_NET.Enabled = True
        SET_COUNTER_NET.Enabled = True
        SET_DATA_NET.Enabled = True
    End Sub

End Class
