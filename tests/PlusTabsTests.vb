''' <summary>The two tabs that drive AxTinyPlusCtrl1: the dongle alone and through a server.</summary>
<Collection("Form1")>
Public Class PlusTabsTests
    <Fact>
    Public Sub ConnectThenErrorCodeShowsLockNotFoundInRed()
        Using form = OpenOnTab(3)
            Type(form, "userkeysingle_txt", "user-key") : Type(form, "safekey1_txt", "safe-1") : Type(form, "safekey2_txt", "safe-2")
            Click(form, "connectsingle_btn", "geterrorcode_btn")
            ' The expected text is the code, a comma, two spaces, then the quoted word and its
            ' description, and the label must hold exactly this.
            Assert.Equal("1,  'Error' lock not found", Texts(form, "errorcodesingle_lbl")(0))
            Assert.Equal(Color.Red, Find(Of Label)(form, "errorcodesingle_lbl").ForeColor)

            ' Blanking the label first means the next assertion can only pass if the second
            ' handler writes the refusal again, not on text left by the first.
            Type(form, "errorcodesingle_lbl", "")
            ' The second handler pair is expected to report the same refusal, code 1, as
            ' connectsingle_btn and geterrorcode_btn.
            Click(form, "findnexttiny_btn", "geterrcode_btn")
            Assert.Equal("1,  'Error' lock not found", Texts(form, "errorcodesingle_lbl")(0))
        End Using
    End Sub

    <Fact>
    Public Sub ErrorCodeHandlersCloseTheGroupsAndQueryOnARefusal()
        Using form = OpenOnTab(3)
            ' These are the single-dongle groups and query controls that a refused error-code
            ' check is expected to close.
            Dim singleDongle = {"groupBox1", "groupBox2", "groupBox3", "GetQuerysingle_btn", "querytxt_txt"}
            For Each handler In {"geterrorcode_btn", "geterrcode_btn"}
                ' Everything is forced open before each click, so a passing check shows that this
                ' handler disabled the controls itself. Assert.DoesNotContain(True) passes only
                ' when every listed control is disabled.
                Enable(form, singleDongle) : Enable(form, handler)
                Click(form, handler)
                Assert.DoesNotContain(True, Enabled(form, singleDongle))
            Next
        End Using
        ' The network tab (index 4) closes its own groups and query controls after connectnet_btn,
        ' through a single error-code handler.
        Using form = OpenOnTab(4)
            Dim net = {"GroupBox13", "GroupBox14", "getquerynet_btn", "querynet_txt"}
            Enable(form, net)
            Click(form, "connectnet_btn", "geterrcodenet_btn")
            Assert.DoesNotContain(True, Enabled(form, net))
        End Using
    End Sub

    <Fact>
    Public Sub ChosenFieldShowsTheDonglesValue()
        Using form = OpenOnTab(3)
            Enable(form, "groupBox1")
            ' Values are planted on the Plus control with SetTPlusData. ReadField then picks an
            ' entry by index from the get list: index 1 is the serial number and index 4 the key
            ' time. The Int16 90 comes back as the text "90".
            Plus(form).SetTPlusData(TINYLib.EnumTPlusData.TPLUS_SERIALNO, "SN-4004")
            Plus(form).SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_TIME, CShort(90))
            Assert.Equal("SN-4004", ReadField(form, "getdatasingle", 1))
            Assert.Equal("90", ReadField(form, "getdatasingle", 4))
        End Using
    End Sub

    <Fact>
    Public Sub ChosenFieldIsWrittenAndNumbersMustBeInt16()
        Using form = OpenOnTab(3)
            Enable(form, "groupBox1", "groupBox2")
            ' The set and get lists use different indices for the same data. Set index 0 is read
            ' back at get index 2, and set index 3 at get index 5.
            WriteField(form, "setdatasingle", 0, "a comment")
            WriteField(form, "setdatasingle", 3, "25")
            Assert.Equal("a comment", ReadField(form, "getdatasingle", 2))
            Assert.Equal("25", ReadField(form, "getdatasingle", 5))

            ' Both inputs are rejected with the same message, one per attempt. 40000 is above
            ' Int16.MaxValue (32767), and "abc" is not a number.
            Assert.Equal({"Enter a whole number from -32768 to 32767", "Enter a whole number from -32768 to 32767"},
                         MessagesOf(form, Sub()
                                              WriteField(form, "setdatasingle", 3, "40000")
                                              WriteField(form, "setdatasingle", 3, "abc")
                                          End Sub))
            ' Neither rejected write changed the stored value, so it still reads 25 from the
            ' earlier write.
            Assert.Equal("25", ReadField(form, "getdatasingle", 5))
        End Using
    End Sub

    <Fact>
    Public Sub QueryIsNotAnsweredSoItShowsError()
        Using form = OpenOnTab(3)
            Enable(form, "groupBox3", "GetQuerysingle_btn", "querytxt_txt")
            Click(form, "GetQuerysingle_btn")
            ' The query gets no answer, so the text box is expected to show the error banner
            ' instead of a result.
            Assert.Equal("------- ERROR -------", Texts(form, "querytxt_txt")(0))
        End Using
    End Sub

    <Fact>
    Public Sub NetworkConnectThenErrorCodeShowsNetworkInitInRed()
        Using form = OpenOnTab(4)
            Type(form, "serverip_txt", "localhost") : Type(form, "userkeynet_txt", "net-key")
            Click(form, "connectnet_btn", "geterrcodenet_btn")
            ' On the network path the refusal is code 5, network init. It shows in label15 with a
            ' lowercase 'error', unlike the single-dongle text.
            Assert.Equal("5,  'error' network init", Texts(form, "label15")(0))
            Assert.Equal(Color.Red, Find(Of Label)(form, "label15").ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub NetworkChosenFieldShowsTheDonglesValue()
        Using form = OpenOnTab(4)
            Enable(form, "GroupBox14")
            Plus(form).SetTPlusData(TINYLib.EnumTPlusData.TPLUS_LOCKNAME, "LOCK-A")
            Plus(form).SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_VERSION, "2.1")
            ' In the network get list, index 0 is the lock name and index 7 the key version.
            Assert.Equal("LOCK-A", ReadField(form, "getdatanet", 0))
            Assert.Equal("2.1", ReadField(form, "getdatanet", 7))
        End Using
    End Sub

    <Fact>
    Public Sub NetworkChosenFieldIsWritten()
        Using form = OpenOnTab(4)
            Enable(form, "GroupBox13", "GroupBox14")
            WriteField(form, "setdatanet", 0, "net comment")
            WriteField(form, "setdatanet", 1, "3")
            WriteField(form, "setdatanet", 2, "45")
            ' Set indices 0, 1 and 2 are read back at get indices 2, 3 and 4.
            Assert.Equal({"net comment", "3", "45"}, {2, 3, 4}.Select(Function(i) ReadField(form, "getdatanet", i)))

            Assert.Equal({"Enter a whole number from -32768 to 32767"}, MessagesOf(form, Sub() WriteField(form, "setdatanet", 1, "")))
            Assert.Equal("3", ReadField(form, "getdatanet", 3))
        End Using
    End Sub

    <Fact>
    Public Sub NetworkQueryIsNotAnsweredSoItShowsError()
        Using form = OpenOnTab(4)
            ' Only the button and its text box are opened here, with no group box, and the
            ' unanswered query still shows the error banner.
            Enable(form, "getquerynet_btn", "querynet_txt")
            Click(form, "getquerynet_btn")
            Assert.Equal("------- ERROR -------", Texts(form, "querynet_txt")(0))
        End Using
    End Sub
End Class
