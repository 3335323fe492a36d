''' <summary>The start, and the three tabs that drive AxTiny1: local, HID and network.</summary>
<Collection("Form1")>
Public Class TinyTabsTests
    <Fact>
    Public Sub ProgramOpensForm1WithItsFiveTabs()
        ' The application type that VB generates is reached by reflection. Its non-public
        ' OnCreateMainForm is invoked to build the start-up form the way the program does, without
        ' calling Run. MainForm is then read back as a Form1.
        Dim appType = GetType(Form1).Assembly.GetType("TinyVBExample.My.MyApplication")
        Dim app = Activator.CreateInstance(appType)
        appType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Using form = CType(appType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form1)
            form.Show()
            Dim pages = Find(Of TabControl)(form, "tabControl1").TabPages.Cast(Of TabPage).Select(Function(p) p.Name)
            ' The names must match in this order, including the capital T on the last two tabs.
            Assert.Equal({"tabPage1", "tabPage2", "tabPage3", "TabPage4", "TabPage5"}, pages)
        End Using
    End Sub

    <Fact>
    Public Sub GetSuitableMsgNamesCodesZeroToTenAndCallsAnyOtherUnknown()
        Using form As New Form1()
            Assert.Equal({"ErrorNone", "LockNotFound", "ErrorMissingKeyUser", "LockChange", "ErrorWriting", "ErrorNetworkInit",
                          "ErrorSendRecieve", "ErrorLoginPermission", "ErrorActiveXListening", "ErrorInvalidData", "ErrorInvalidLock", "Unknown Lock"},
                         Enumerable.Range(0, 12).Select(Function(code) form.GetSuitableMsg(code)))
        End Using
    End Sub

    <Fact>
    Public Sub InitializeShowsTheRefusalAndOpensKeyEntry()
        Using form = OpenOnTab(0)
            Click(form, "INITIALIZE", "GET_TINY_ERR")
            ' Even with the refusal, code 1, the user-key entry controls are opened by the local
            ' initialize step.
            Assert.Equal({"1", "LockNotFound"}, Texts(form, "EDIT_ERROR_NBR", "MSG2"))
            Assert.Equal({True, True}, Enabled(form, "EDIT_USER_KEY", "SET_USER_KEY"))
        End Using
    End Sub

    <Fact>
    Public Sub UserKeyCheckKeepsReadWriteClosedOnTheRefusal()
        Using form = OpenOnTab(0)
            Click(form, "INITIALIZE", "GET_TINY_ERR")
            Type(form, "EDIT_USER_KEY", "user-key")
            ' The key is checked, the info is shown, and the error is read.
            Click(form, "SET_USER_KEY", "SHOW_INFO", "GET_ERROR2")
            ' The typed key is stored in UserPassWord even though the check is then refused.
            Assert.Equal("user-key", Tiny(form).UserPassWord)
            Assert.Equal({"1", "LockNotFound"}, Texts(form, "EDIT_ERROR_NBR2", "MSG3"))
            ' All controls that KeyControls returns for the empty suffix (the local tab) must stay
            ' disabled after the refusal.
            Assert.DoesNotContain(True, Enabled(form, KeyControls("")))
        End Using
    End Sub

    <Fact>
    Public Sub LocalReadsShowTheDonglesValues()
        Using form = OpenOnTab(0)
            ' EnableControls opens the local read controls directly, so the reads can be tested
            ' without a dongle accepting the key.
            form.EnableControls()
            With Tiny(form)
                .SerialNumber = "SN-1001" : .SpecialID = "ID-7" : .DataPartition = "licence data"
                .NTUserMax = 10 : .NTUser = 3 : .Timer = 30 : .Counter = 12
            End With
            ' Each read shows its planted value, and the numbers come back as decimal text.
            Assert.Equal({"SN-1001", "ID-7", "licence data", "10", "3", "30", "12"}, ReadBack(form, "", ReadKeys))
        End Using
    End Sub

    <Fact>
    Public Sub LocalWritesReadBackAndClearTheSettingMessage()
        Using form = OpenOnTab(0)
            form.EnableControls()
            Type(form, "ERR_FOR_SETTING", "old message")
            Assert.Equal({"new data", "4", "60", "9"}, WriteAndReadBack(form, "", {"DATA", "NT_USER", "TIMER", "COUNTER"}, {"new data", "4", "60", "9"}))
            Assert.Equal("", Texts(form, "ERR_FOR_SETTING")(0))

            Type(form, "EDIT_NT_USER", "") : Type(form, "EDIT_COUNTER", "abc")
            Assert.Equal({"Enter a whole number", "Enter a whole number"}, MessagesOf(form, Sub() Click(form, "SET_NT_USER", "SET_COUNTER")))
            Assert.Equal({4, 9}, {Tiny(form).NTUser, Tiny(form).Counter})
        End Using
    End Sub

    <Fact>
    Public Sub LocalAutoCheckKeepsOneButtonOpenAndReportsTheDisconnect()
        Using form = OpenOnTab(0)
            form.EnableControls()
            Click(form, "ENABLE_AUTO_CHECK")
            ' Starting auto check swaps which of the two buttons is enabled.
            Assert.Equal({False, True}, Enabled(form, "ENABLE_AUTO_CHECK", "DESABLE_AUTO_CHECK"))
            ' Exactly one message box is expected, the disconnect report, and it is closed and its
            ' text collected.
            Assert.Equal({"Tiny is Disconnect"}, CloseMessageBoxes(form, 1))
            Click(form, "DESABLE_AUTO_CHECK")
            Assert.Equal({True, False}, Enabled(form, "ENABLE_AUTO_CHECK", "DESABLE_AUTO_CHECK"))
        End Using
    End Sub

    <Fact>
    Public Sub HidSearchesShowTheRefusalAndTheNextOneClosesTheHidControls()
        Using form = OpenOnTab(1)
            Type(form, "EDIT_USER_KEY_HID", "hid-key")
            Click(form, "FIRST_TINY_HID", "GET_ERROR_HID")
            Assert.Equal({"1", "LockNotFound"}, Texts(form, "EDIT_ERROR_NBR_HID", "PM2"))
            ' After a refused first search, the next-search button stays disabled.
            Assert.Equal({False}, Enabled(form, "NEXT_TINY_HID"))

            form.EnableControlsHID()
            ' The HID controls and NEXT_TINY_HID are forced open, so the second refusal can be
            ' seen closing them.
            Enable(form, "NEXT_TINY_HID")
            Click(form, "NEXT_TINY_HID", "GET_ERROR_HID2")
            Assert.Equal({"1", "LockNotFound"}, Texts(form, "EDIT_ERROR_NBR_HID2", "PM3"))
            ' The refused next search leaves every HID key control disabled.
            Assert.DoesNotContain(True, Enabled(form, KeyControls("_HID")))
        End Using
    End Sub

    <Fact>
    Public Sub HidReadsShowTheDonglesValuesAndAtMost150CharactersOfData()
        Using form = OpenOnTab(1)
            form.EnableControlsHID()
            With Tiny(form)
                ' The planted data is 156 characters, 150 "d"s plus "beyond". Only the first 150
                ' are expected back, so the six extra characters are cut off.
                .SerialNumber = "SN-2002" : .SpecialID = "ID-8" : .DataPartition = New String("d"c, 150) & "beyond"
                .NTUserMax = 20 : .NTUser = 5 : .Timer = 40 : .Counter = 14
            End With
            Assert.Equal({"SN-2002", "ID-8", New String("d"c, 150), "20", "5", "40", "14"}, ReadBack(form, "_HID", ReadKeys))
        End Using
    End Sub

    <Fact>
    Public Sub HidWritesReadBack()
        Using form = OpenOnTab(1)
            form.EnableControlsHID()
            Assert.Equal({"hid data", "6", "70", "11"}, WriteAndReadBack(form, "_HID", {"DATA", "NT_USER", "TIMER", "COUNTER"}, {"hid data", "6", "70", "11"}))

            Type(form, "EDIT_TIMER_HID", "abc")
            ' The rejected timer entry leaves the dongle's HID timer at 70 from the earlier write.
            Assert.Equal({"Enter a whole number"}, MessagesOf(form, Sub() Click(form, "SET_TIMER_HID")))
            Assert.Equal(70, Tiny(form).GetTimerHID())
        End Using
    End Sub

    <Fact>
    Public Sub HidAutoCheckKeepsOneButtonOpenAndReportsTheDisconnect()
        Using form = OpenOnTab(1)
            form.EnableControlsHID()
            Click(form, "ENABLE_AUTO_CHECK_HID")
            Assert.Equal({False, True}, Enabled(form, "ENABLE_AUTO_CHECK_HID", "DESABLE_AUTO_CHECK_HID"))
            ' The HID tab reports the disconnect with its own text, "TinyHID is Disconnect".
            Assert.Equal({"TinyHID is Disconnect"}, CloseMessageBoxes(form, 1))
            Click(form, "DESABLE_AUTO_CHECK_HID")
            Assert.Equal({True, False}, Enabled(form, "ENABLE_AUTO_CHECK_HID", "DESABLE_AUTO_CHECK_HID"))
        End Using
    End Sub

    <Fact>
    Public Sub ServerAddressIsRequiredAndNetworkInitShowsTheRefusal()
        Using form = OpenOnTab(2)
            Click(form, "SET_SERVER_IP")
            ' With no address entered, the status label turns red and network initialization stays
            ' unavailable.
            Assert.Equal(Color.Red, Find(Of Label)(form, "NET_PM").BackColor)
            Assert.Equal({False}, Enabled(form, "NETWORK_INIT"))

            Type(form, "EDIT_SERVER_IP", "localhost")
            Click(form, "SET_SERVER_IP", "NETWORK_INIT", "GET_ERROR_NET")
            Assert.Equal(Color.White, Find(Of Label)(form, "NET_PM").BackColor)
            Assert.Equal("localhost", Tiny(form).ServerIP)
            ' Once an address is set, the label turns white and ServerIP holds it. Network init
            ' then reports code 5.
            Assert.Equal({"5", "ErrorNetworkInit"}, Texts(form, "EDIT_ERROR_NBR_NET", "NET_PM2"))
            ' Unlike the local tab, a refused network init keeps key entry closed. That is why the
            ' next test forces the key controls open.
            Assert.Equal({False, False}, Enabled(form, "EDIT_USER_KEY_NET", "SET_USER_KEY_NET"))
        End Using
    End Sub

    <Fact>
    Public Sub NetworkKeyCheckAndReadsShowTheDonglesValues()
        Using form = OpenOnTab(2)
            Enable(form, "EDIT_USER_KEY_NET", "SET_USER_KEY_NET")
            Type(form, "EDIT_USER_KEY_NET", "net-key")
            Click(form, "SET_USER_KEY_NET", "SHOW_INFO_NET", "GET_ERROR_NET2")
            Assert.Equal("net-key", Tiny(form).UserPassWord)
            Assert.Equal({"1", "LockNotFound"}, Texts(form, "EDIT_ERROR_NBR_NET2", "NET_PM4"))
            Assert.DoesNotContain(True, Enabled(form, KeyControls("_NET")))

            form.EnableControlsNet()
            With Tiny(form)
                .SerialNumber = "SN-3003" : .SpecialID = "ID-9" : .DataPartition = "net data"
                ' NTUser and OnLineUsers are given different values so the read list can show
                ' which one the network tab uses.
                .NTUserMax = 30 : .NTUser = 1 : .OnLineUsers = 7 : .Timer = 50 : .Counter = 16
            End With
            ' The fifth value shown is OnLineUsers (7), not NTUser (1).
            Assert.Equal({"SN-3003", "ID-9", "net data", "30", "7", "50", "16"}, ReadBack(form, "_NET", ReadKeys))
        End Using
    End Sub

    <Fact>
    Public Sub NetworkWritesReadBack()
        Using form = OpenOnTab(2)
            form.EnableControlsNet()
            ' The network tab writes only data, timer and counter, with no NT_USER field.
            Assert.Equal({"written data", "80", "13"}, WriteAndReadBack(form, "_NET", {"DATA", "TIMER", "COUNTER"}, {"written data", "80", "13"}))

            Type(form, "EDIT_COUNTER_NET", "")
            Assert.Equal({"Enter a whole number"}, MessagesOf(form, Sub() Click(form, "SET_COUNTER_NET")))
            Assert.Equal(13, Tiny(form).Counter)
        End Using
    End Sub

    <Fact>
    Public Sub SelectingATabClosesOnlyThatTabsControls()
        Using form = OpenOnTab(0)
            form.EnableControls() : form.EnableControlsHID() : form.EnableControlsNet()
            Dim suffixes = {"", "_HID", "_NET"}
            For selected = 0 To 2
                Find(Of TabControl)(form, "tabControl1").SelectedIndex = selected
                ' Control.OnClick is protected, so it is invoked by reflection to raise the
                ' TabControl's Click for the newly selected index.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(Of TabControl)(form, "tabControl1"), {EventArgs.Empty})
                For other = 0 To 2
                    Dim states = Enabled(form, KeyControls(suffixes(other)))
                    ' Tabs are visited in order and nothing reopens them, so the closing adds up.
                    ' For example, after selecting index 1, the local and HID controls are all
                    ' disabled while the network controls are all still enabled.
                    Assert.True(If(other <= selected, Not states.Contains(True), Not states.Contains(False)), $"tab {selected}, controls of tab {other}")
                Next
            Next
        End Using
    End Sub
End Class
