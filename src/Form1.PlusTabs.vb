' Runs a test screen for a TinyPlus dongle ActiveX control, with one section for a locally
' attached dongle and one for a dongle reached over the network. Both sections use the one
' AxTinyPlusCtrl1 instance. In each section, the error-code button reads GetTPlusErrorCode and
' uses it to gate the section: 0 enables the read, write and query controls, and codes 1 to 12
' show a red message and disable them. Reads and writes map a combo-box index to a
' TINYLib.EnumTPlusData field. The query buttons send a stored query string and accept the dongle
' only if its reply equals the expected string stored at the same position.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These group boxes are declared WithEvents. Only groupBox1 to groupBox3 are switched on and
    ''' off by the single-dongle error check below; the network section uses GroupBox13 and
    ''' GroupBox14 instead.
    ''' </summary>
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox

#Region " Single Dongle "

    ''' <summary>
    ''' The whole single-dongle section depends on this handler. It is where groupBox1 to groupBox3,
    ''' the query button and the query text box are switched on or off.
    ''' </summary>
    Private Sub geterrcode_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles geterrcode_btn.Click
        ' Zero is the only success code. It turns the label green and enables every control that
        ' the failure branches disable, so a later successful check undoes an earlier failure.
        If (AxTinyPlusCtrl1.GetTPlusErrorCode = 0) Then
            errorcodesingle_lbl.Text = "0,  USB dongle detect"
            errorcodesingle_lbl.ForeColor = Color.Green

            ' These five controls match the five disabled in each failure branch below. If a
            ' control is added to this list, it must also be added to all twelve failure branches
            ' to keep the two states symmetric.
            groupBox1.Enabled = True
            groupBox2.Enabled = True
            groupBox3.Enabled = True
            GetQuerysingle_btn.Enabled = True
            querytxt_txt.Enabled = True
        Else
            ' Each failure branch reads the error code again and compares it with one value from 1
            ' to 12. A code outside 0 to 12 matches no branch, so the label text, its color and
            ' the enabled state all stay as they were.
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 1) Then
                errorcodesingle_lbl.Text = "1,  'Error' lock not found"
                errorcodesingle_lbl.ForeColor = Color.Red

                ' Every failure code disables the same set of controls. Only the label text
                ' differs, and it starts with the numeric code, for example "4,  'error' writing".
                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 2) Then
                errorcodesingle_lbl.Text = "2,  'error' missing key user"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 3) Then
                errorcodesingle_lbl.Text = "3,  'Error' Lock change"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 4) Then
                errorcodesingle_lbl.Text = "4,  'error' writing"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 5) Then
                errorcodesingle_lbl.Text = "5,  'error' network init"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 6) Then
                errorcodesingle_lbl.Text = "6,  'error' send & receive"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 7) Then
                errorcodesingle_lbl.Text = "7,  'error' login permission"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 8) Then
                errorcodesingle_lbl.Text = "8,  'error' activeX listening"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 9) Then
                errorcodesingle_lbl.Text = "9,  'Error' invalid"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 10) Then
                errorcodesingle_lbl.Text = "10,  'error' invalid lock"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 11) Then
                errorcodesingle_lbl.Text = "11,  'error' shared dongle"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 12) Then
                errorcodesingle_lbl.Text = "12,  'error' query invalid"
                errorcodesingle_lbl.ForeColor = Color.Red

                groupBox1.Enabled = False
                groupBox2.Enabled = False
                groupBox3.Enabled = False
                GetQuerysingle_btn.Enabled = False
                querytxt_txt.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The value is fetched from the control each time the selection changes. Picking the same
    ''' entry again does not refresh the box, because SelectedIndexChanged is not raised.
    ''' </summary>
    Private Sub getdatasingle_cmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getdatasingle_cmb.SelectedIndexChanged
        ' The combo-box items must stay in this order. Position 0 is the lock name, 1 the serial
        ' number, 2 the comment, 3 user permission, 4 time, 5 credit, 6 expiry and 7 version. An
        ' index of -1 (no selection) or 8 and above matches no branch and leaves the text box
        ' unchanged.
        If getdatasingle_cmb.SelectedIndex() = 0 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_LOCKNAME).ToString()
        End If
        If getdatasingle_cmb.SelectedIndex() = 1 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_SERIALNO)
        End If
        If getdatasingle_cmb.SelectedIndex() = 2 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_COMMENT)
        End If
        If getdatasingle_cmb.SelectedIndex() = 3 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_USERPERM).ToString()
        End If
        If getdatasingle_cmb.SelectedIndex() = 4 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_TIME).ToString()
        End If
        If getdatasingle_cmb.SelectedIndex() = 5 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_CREDIT).ToString()
        End If
        If getdatasingle_cmb.SelectedIndex() = 6 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_EXPIRY).ToString()
        End If
        If getdatasingle_cmb.SelectedIndex() = 7 Then
            getdatasingle_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_VERSION)
        End If
    End Sub

    ''' <summary>
    ''' Writes one field, chosen by setdatasingle_cmb, into the dongle. Its index list differs from
    ''' the read combo's list: here 0 is the comment, 1 user permission, 2 time and 3 credit.
    ''' </summary>
    Private Sub setdatasingle_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setdatasingle_btn.Click
        ' The comment is passed as raw text with no conversion. Only the numeric fields below go
        ' through ConvertsToNumber first.
        If setdatasingle_cmb.SelectedIndex() = 0 Then
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_COMMENT, setdatasingle_txt.Text)
        End If
        If setdatasingle_cmb.SelectedIndex() = 1 Then
            ' Convert.ToInt16 accepts only whole numbers from -32768 to 32767. For example, "100"
            ' becomes 100. "40000", "" or "abc" shows a message, and nothing is written.
            If Not ConvertsToNumber(setdatasingle_txt.Text, toInt16:=True) Then Exit Sub
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_USERPERM, Convert.ToInt16(setdatasingle_txt.Text))
        End If
        ' Time uses the same Int16 check as user permission. For example, "32767" is written as
        ' 32767, while "32768" is rejected before SetTPlusData runs.
        If setdatasingle_cmb.SelectedIndex() = 2 Then
            If Not ConvertsToNumber(setdatasingle_txt.Text, toInt16:=True) Then Exit Sub
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_TIME, Convert.ToInt16(setdatasingle_txt.Text))
        End If
        ' Credit is the last writable index. Any other selection passes no branch, so the click
        ' does nothing.
        If setdatasingle_cmb.SelectedIndex() = 3 Then
            If Not ConvertsToNumber(setdatasingle_txt.Text, toInt16:=True) Then Exit Sub
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_CREDIT, Convert.ToInt16(setdatasingle_txt.Text))
        End If
    End Sub

    ''' <summary>
    ''' Checks the dongle by challenge and response. One query string is sent, and the reply counts
    ''' as valid only if it matches the expected string at the same array position.
    ''' </summary>
    Private Sub GetQuerysingle_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetQuerysingle_btn.Click
        ' These are the queries sent to the dongle. There are 20 of them, and entry n pairs with
        ' entry n of HGarraySend. Reordering, adding or removing an entry in one array without the
        ' other breaks every check at the affected positions.
        Dim HexaquerySendSingle() As String = New String() {"F76FA7BF57263DD6EE86", "4849781028FF77AF475F", "2133D1E9815103011931", "8235B24A62366DE6FE96", "592B0921398849B85068", "3C31EC849C6FD71F37CF", "93C7435B73C337F38BA3", "77EF273FD7A6BD566E06", "CA4DFA92AA7C712CC4DC", "ACD15C740CDE358EA6BE", _
                                                                  "053B35CDE5B5EB657D15", "D92B89A1B9084938D0E8", "BDB36D051DEC519CB44C", "1041C0D8F04133710921", "F76FA7BF57196BC9E1F9", "4B4F7B132BFA6DAA425A", "2F57DFF78F5E350E263E", "8031B048603265E2FA92", "67BF172FC7894BB95169", "3B2FEB839B6DD31D35CD"}

        ' These are the expected replies, in the same order as HexaquerySendSingle. For example,
        ' if index 3 is chosen, the third-from-zero query is sent and the reply must equal
        ' "951495E5D58F6EEFEF0F".
        Dim HGarraySend() As String = New String() {"99297969199F9EBFFF1F", "1A211AFADA9A1A7A1A1A", "F3097353B3E319234323", "951495E5D58F6EEFEF0F", "F6F0D6F6F65A215A3A1A", "E8EBA848682A7ACAEAAA", "437703234373E7B35373", "19A9F9E9991F1E3F7F9F", "8207A25282282BE888A8", "588B1838D8B895183838", _
                                                     "613F414121B10F919171", "76F0567676DA21DABA9A", "506230E0D0980B587818", "B80F9888B8D309D33313", "9929796919B63096B6B6", "000C20D0009227722212", "EAFA8AAA6A389598B8B8", "48DF68184805C44555C5", "2959C9F9A94610660646", "D0ECB060502082C0F0A0"}

        ' The result indexes both 20-entry arrays, whose valid positions are 0 to 19.
        Dim randomindex As Integer = Me.GetRandom(0, 19)
        ' The query string is passed through unchanged, and the control's reply is kept as a
        ' string for an exact comparison.
        Dim hexVeryfiRead As String = AxTinyPlusCtrl1.GetTPlusQuery(HexaquerySendSingle(randomindex))

        ' The VB = operator compares the strings exactly, taking case into account under the
        ' default Option Compare Binary. A reply that differs only in letter case or has extra
        ' spaces therefore shows ERROR.
        If hexVeryfiRead = HGarraySend(randomindex) Then
            querytxt_txt.Text = "------- OK -------"
        Else
            querytxt_txt.Text = "------- ERROR -------"
        End If
    End Sub
#End Region

#Region " Network Dongle"
    ''' <summary>
    ''' This is the network counterpart of GetQuerysingle_btn_Click. It uses the same pairing rule
    ''' and writes to querynet_txt.
    ''' </summary>
    Private Sub getquerynet_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getquerynet_btn.Click

        ' These are the same 20 queries as the single-dongle tables, in the same order. A change
        ' here must be matched in HGarraySend below, and in the single-dongle copy if both
        ' sections are to keep accepting the same dongle.
        Dim HexaquerySendNetwork() As String = New String() {"F76FA7BF57263DD6EE86", "4849781028FF77AF475F", "2133D1E9815103011931", "8235B24A62366DE6FE96", "592B0921398849B85068", "3C31EC849C6FD71F37CF", "93C7435B73C337F38BA3", "77EF273FD7A6BD566E06", "CA4DFA92AA7C712CC4DC", "ACD15C740CDE358EA6BE", _
                                                                  "053B35CDE5B5EB657D15", "D92B89A1B9084938D0E8", "BDB36D051DEC519CB44C", "1041C0D8F04133710921", "F76FA7BF57196BC9E1F9", "4B4F7B132BFA6DAA425A", "2F57DFF78F5E350E263E", "8031B048603265E2FA92", "67BF172FC7894BB95169", "3B2FEB839B6DD31D35CD"}

        Dim HGarraySend() As String = New String() {"99297969199F9EBFFF1F", "1A211AFADA9A1A7A1A1A", "F3097353B3E319234323", "951495E5D58F6EEFEF0F", "F6F0D6F6F65A215A3A1A", "E8EBA848682A7ACAEAAA", "437703234373E7B35373", "19A9F9E9991F1E3F7F9F", "8207A25282282BE888A8", "588B1838D8B895183838", _
                                                     "613F414121B10F919171", "76F0567676DA21DABA9A", "506230E0D0980B587818", "B80F9888B8D309D33313", "9929796919B63096B6B6", "000C20D0009227722212", "EAFA8AAA6A389598B8B8", "48DF68184805C44555C5", "2959C9F9A94610660646", "D0ECB060502082C0F0A0"}

        ' A separate random position is drawn for each click, so repeated clicks can exercise
        ' different query and reply pairs.
        Dim randomindexnetwork As Integer = Me.GetRandom(0, 19)
        Dim hexVeryfiReadnet As String = AxTinyPlusCtrl1.GetTPlusQuery(HexaquerySendNetwork(randomindexnetwork))

        ' The reply must equal the expected string at the same index, exactly as in the
        ' single-dongle check.
        If hexVeryfiReadnet = HGarraySend(randomindexnetwork) Then
            querynet_txt.Text = "------- OK -------"
        Else
            querynet_txt.Text = "------- ERROR -------"
        End If

    End Sub


    ''' <summary>
    ''' This must run before the network error check. It is the only handler shown that enables
    ''' geterrcodenet_btn.
    ''' </summary>
    Private Sub connectnet_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connectnet_btn.Click

        ' The server address and user key are passed as typed text, with no validation here. The
        ' result of the search is read afterward through GetTPlusErrorCode.
        AxTinyPlusCtrl1.FindNetTPlus(serverip_txt.Text, userkeynet_txt.Text)
        ' The button is enabled after any connect attempt, successful or not. The error-code check
        ' then decides whether the network read, write and query controls become usable.
        geterrcodenet_btn.Enabled = True
    End Sub

    ''' <summary>
    ''' This does the same gating as geterrcode_btn_Click but for the network section. It writes to
    ''' label15 and toggles GroupBox13, GroupBox14, querynet_txt and getquerynet_btn.
    ''' </summary>
    Private Sub geterrcodenet_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles geterrcodenet_btn.Click
        ' Zero enables the four network controls. The success text is the same as in the
        ' single-dongle section.
        If (AxTinyPlusCtrl1.GetTPlusErrorCode = 0) Then
            label15.Text = "0,  USB dongle detect"
            label15.ForeColor = Color.Green

            ' These four controls are exactly the ones each failure branch below disables. Keep
            ' the two lists in step when controls are added.
            GroupBox14.Enabled = True
            GroupBox13.Enabled = True
            querynet_txt.Enabled = True
            getquerynet_btn.Enabled = True

        Else
            ' Codes 1 to 12 each give a red message and disable all four network controls. Any
            ' other nonzero code leaves the previous state shown.
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 1) Then
                label15.Text = "1,  'Error' lock not found"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 2) Then
                label15.Text = "2,  'error' missing key user"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 3) Then
                label15.Text = "3,  'Error' Lock change"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 4) Then
                label15.Text = "4,  'error' writing"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 5) Then
                label15.Text = "5,  'error' network init"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 6) Then
                label15.Text = "6,  'error' send & receive"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 7) Then
                label15.Text = "7,  'error' login permission"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 8) Then
                label15.Text = "8,  'error' activeX listening"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 9) Then
                label15.Text = "9,  'Error' invalid"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 10) Then
                label15.Text = "10,  'error' invalid lock"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 11) Then
                label15.Text = "11,  'error' shared dongle"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
            If (AxTinyPlusCtrl1.GetTPlusErrorCode = 12) Then
                label15.Text = "12,  'error' query invalid"
                label15.ForeColor = Color.Red

                GroupBox14.Enabled = False
                GroupBox13.Enabled = False
                querynet_txt.Enabled = False
                getquerynet_btn.Enabled = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' This uses the same index-to-field mapping as getdatasingle_cmb: 0 lock name, 1 serial
    ''' number, 2 comment, 3 user permission, 4 time, 5 credit, 6 expiry and 7 version. The result
    ''' goes to getdatanet_txt.
    ''' </summary>
    Private Sub getdatanet_cmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getdatanet_cmb.SelectedIndexChanged
        If getdatanet_cmb.SelectedIndex() = 0 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_LOCKNAME)
        End If
        If getdatanet_cmb.SelectedIndex() = 1 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_SERIALNO)
        End If
        If getdatanet_cmb.SelectedIndex() = 2 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_COMMENT)
        End If
        If getdatanet_cmb.SelectedIndex() = 3 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_USERPERM).ToString()
        End If
        If getdatanet_cmb.SelectedIndex() = 4 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_TIME).ToString()
        End If
        If getdatanet_cmb.SelectedIndex() = 5 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_CREDIT).ToString()
        End If
        If getdatanet_cmb.SelectedIndex() = 6 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_EXPIRY).ToString()
        End If
        If getdatanet_cmb.SelectedIndex() = 7 Then
            getdatanet_txt.Text = AxTinyPlusCtrl1.GetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_VERSION).ToString()
        End If
    End Sub

    ''' <summary>
    ''' Handles indexes 0 to 2 only: comment, user permission and time. Any other selection writes
    ''' nothing.
    ''' </summary>
    Private Sub setdatanet_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setdatanet_btn.Click
        ' The comment text goes to the dongle unchanged, as in the single-dongle write.
        If setdatanet_cmb.SelectedIndex() = 0 Then
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_COMMENT, setdatanet_txt.Text)
        End If
        If setdatanet_cmb.SelectedIndex() = 1 Then
            ' Same numeric rules as the single-dongle write. Text that is empty, non-numeric or
            ' outside -32768 to 32767 shows a message, and SetTPlusData is not called.
            If Not ConvertsToNumber(setdatanet_txt.Text, toInt16:=True) Then Exit Sub
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_USERPERM, Convert.ToInt16(setdatanet_txt.Text))
        End If
        ' Time is range-checked like user permission. For example, "-5" is written as -5, while
        ' "1.5" is rejected before any write.
        If setdatanet_cmb.SelectedIndex() = 2 Then
            If Not ConvertsToNumber(setdatanet_txt.Text, toInt16:=True) Then Exit Sub
            AxTinyPlusCtrl1.SetTPlusData(TINYLib.EnumTPlusData.TPLUS_KEY_TIME, Convert.ToInt16(setdatanet_txt.Text))
        End If
    End Sub
#End Region

End Class
