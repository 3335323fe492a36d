''' <summary>
''' Drives a shown Form1 as a user would: controls are found by Name, buttons clicked with
''' PerformClick, and the stand-in dongles are found by Name to hold a dongle's values.
''' </summary>
Friend Module FormDriver
    ''' <summary>The values that each key tab reads, named as in its GET_ buttons.</summary>
    Public ReadOnly ReadKeys As String() = {"SERIAL_NBR", "SPECIAL_ID", "DATA", "MAX_NT_USER", "NT_USER", "TIMER", "COUNTER"}

    Function EditBox(key As String, suffix As String) As String
        Return If(key = "DATA" AndAlso suffix <> "_NET", "EDIT_DATA_PARTITION", "EDIT_" & key) & suffix
    End Function

    ''' <summary>The read/write controls of one key tab; the network tab has no auto-check or NT user write.</summary>
    Function KeyControls(suffix As String) As String()
        Dim writeKeys = If(suffix = "_NET", {"DATA", "TIMER", "COUNTER"}, {"DATA", "NT_USER", "TIMER", "COUNTER"})
        Dim names = ReadKeys.Select(Function(k) "GET_" & k & suffix).Concat(writeKeys.Select(Function(k) "SET_" & k & suffix))
        names = names.Concat(ReadKeys.Select(Function(k) EditBox(k, suffix)))
        Return If(suffix = "_NET", names, names.Concat({"ENABLE_AUTO_CHECK" & suffix})).ToArray()
    End Function

    ''' <summary>Clicks the GET_ button of each key and returns what its box shows.</summary>
    Function ReadBack(form As Form, suffix As String, ParamArray keys As String()) As String()
        Click(form, keys.Select(Function(k) "GET_" & k & suffix).ToArray())
        Return Texts(form, keys.Select(Function(k) EditBox(k, suffix)).ToArray())
    End Function

    ''' <summary>Types each value in its box and clicks its SET_ button, clears the box, then reads them all back.</summary>
    Function WriteAndReadBack(form As Form, suffix As String, keys As String(), values As String()) As String()
        For i = 0 To keys.Length - 1
            Type(form, EditBox(keys(i), suffix), values(i))
            Click(form, "SET_" & keys(i) & suffix)
            Type(form, EditBox(keys(i), suffix), "")
        Next
        Return ReadBack(form, suffix, keys)
    End Function

    ''' <summary>Chooses a field in a get combo (prefix getdatasingle or getdatanet) and returns what it shows.</summary>
    Function ReadField(form As Form, prefix As String, index As Integer) As String
        Find(Of ComboBox)(form, prefix & "_cmb").SelectedIndex = index
        Return Find(Of TextBox)(form, prefix & "_txt").Text
    End Function

    ''' <summary>Chooses a field in a set combo (prefix setdatasingle or setdatanet), types the value and clicks Set.</summary>
    Sub WriteField(form As Form, prefix As String, index As Integer, value As String)
        Find(Of ComboBox)(form, prefix & "_cmb").SelectedIndex = index
        Type(form, prefix & "_txt", value)
        Click(form, prefix & "_btn")
    End Sub

    Function OpenOnTab(index As Integer) As Form1
        Dim form As New Form1()
        form.Show()
        Find(Of TabControl)(form, "tabControl1").SelectedIndex = index
        Pump(0.1)
        Return form
    End Function

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Function Tiny(form As Form) As AxTINYLib.AxTiny
        Return Find(Of AxTINYLib.AxTiny)(form, "AxTiny1")
    End Function

    Function Plus(form As Form) As AxTINYLib.AxTinyPlusCtrl
        Return Find(Of AxTINYLib.AxTinyPlusCtrl)(form, "AxTinyPlusCtrl1")
    End Function

    Sub Click(form As Form, ParamArray buttons As String())
        For Each name In buttons
            Find(Of Button)(form, name).PerformClick()
        Next
    End Sub

    Sub Type(form As Form, name As String, text As String)
        Find(Of Control)(form, name).Text = text
    End Sub

    Sub Enable(form As Form, ParamArray names As String())
        For Each name In names
            Find(Of Control)(form, name).Enabled = True
        Next
    End Sub

    Function Texts(form As Form, ParamArray names As String()) As String()
        Return names.Select(Function(n) Find(Of Control)(form, n).Text).ToArray()
    End Function

    Function Enabled(form As Form, ParamArray names As String()) As Boolean()
        Return names.Select(Function(n) Find(Of Control)(form, n).Enabled).ToArray()
    End Function

    Sub Pump(seconds As Double)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Lets the form's timers tick for a while, closing every message box that opens, and returns
    ''' the boxes' texts (kept by Mono's message box form in msgbox_text).
    ''' </summary>
    Function CloseMessageBoxes(form As Form, seconds As Double) As List(Of String)
        Dim shown As New List(Of String)
        Dim closer As New Timer() With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                        box.Close()
                                        shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(box)))
                                    Next
                                End Sub
        closer.Start()
        Pump(seconds)
        closer.Dispose()
        Return shown
    End Function

    ''' <summary>Runs an action on the form's message loop, as a click would, and returns the texts of the message boxes it opens.</summary>
    Function MessagesOf(form As Form, action As Action) As List(Of String)
        form.BeginInvoke(action)
        Return CloseMessageBoxes(form, 0.5)
    End Function
End Module
