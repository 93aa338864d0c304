''' <summary>
''' The jobs of Form1 as the program starts it, against the card stand-in in stubs/ (its card file is
''' named by PCI2312_CARD). One class, so that the tests, which share the one stand-in card, run in turn.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly cardFile As String = Path.GetTempFileName()

    ''' <summary>Leaves no window of a test open for the next one, and no card file.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
        File.Delete(cardFile)
    End Sub

    Private Sub SetCard(firstLine As String)
        File.WriteAllText(cardFile, firstLine & vbLf)
        Environment.SetEnvironmentVariable("PCI2312_CARD", cardFile)
    End Sub

    ''' <summary>The program's own start: My.Application's main form.</summary>
    Private Function StartProgram() As Form
        Dim type = GetType(Sys.Form1).Assembly.GetType("Sys.My.MyApplication")
        Dim application = Activator.CreateInstance(type, True)
        Const hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        type.GetMethod("OnCreateMainForm", hidden).Invoke(application, Nothing)
        Return CType(type.GetProperty("MainForm", hidden).GetValue(application), Form)
    End Function

    ''' <summary>
    ''' Runs the action and returns the text of each message box it showed (Mono's message box holds it in
    ''' msgbox_text), closing each one from a timer, since MsgBox waits for it.
    ''' </summary>
    Private Function Messages(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is Sys.Form1).ToArray()
                        shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    Private Function Label(form As Form, name As String) As String
        Return form.Controls.Find(name, True).Single().Text
    End Function

    Private Sub Click(form As Form, name As String)
        CType(form.Controls.Find(name, True).Single(), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsForm1AndOpensTheCard()
        SetCard("0000000000000000")
        Dim form = StartProgram()
        Assert.IsType(Of Sys.Form1)(form)
        Assert.Empty(Messages(Sub() form.Show()))
        Assert.Empty(Messages(Sub() form.Close()))
    End Sub

    <Fact>
    Public Sub ReadDIShowsEachInputOfTheCard()
        SetCard("1010000000000001")
        Dim form = StartProgram()
        form.Show()
        Click(form, "Button_ReadDI")
        For n = 0 To 15
            Assert.Equal(If(n = 0 OrElse n = 2 OrElse n = 15, $"DI{n}[ON]", $"DI{n}[OFF]"), Label(form, $"Button_DI{n}"))
        Next
    End Sub

    <Fact>
    Public Sub EachDOButtonSwitchesItsOwnRelay()
        SetCard("1111111111111111")
        Dim form = StartProgram()
        form.Show()
        For n = 0 To 15
            Dim name = $"Button_DO{n}"
            Click(form, name)
            Assert.Equal($"DO{n}[ON]", Label(form, name))
            Assert.Equal({"1111111111111111", New String("1"c, n + 1) & New String("0"c, 15 - n)}, File.ReadAllLines(cardFile))
        Next
        Click(form, "Button_DO3")
        Assert.Equal("DO3[OFF]", Label(form, "Button_DO3"))
        Assert.Equal("1110111111111111", File.ReadAllLines(cardFile)(1))
    End Sub

    <Fact>
    Public Sub CloseReleasesTheCardOnce()
        SetCard("0000000000000000")
        Dim first = StartProgram()
        Dim second As New Sys.Form1
        first.Show()
        second.Show()
        Assert.Empty(Messages(Sub() first.Close()))
        Assert.Equal({"PCI2312_ReleaseDevice Error..."}, Messages(Sub() second.Close()))
    End Sub

    <Fact>
    Public Sub WithoutACardEachCallReportsItsError()
        Environment.SetEnvironmentVariable("PCI2312_CARD", Nothing)
        Dim form = StartProgram()
        Assert.Equal({"PCI2312_CreateDevice error"}, Messages(Sub() form.Show()))
        Assert.Equal({"PCI2312_GetDeviceDI error"}, Messages(Sub() Click(form, "Button_ReadDI")))
        Assert.Equal({"PCI2312_SetDeviceDO Error..."}, Messages(Sub() Click(form, "Button_DO5")))
        Assert.Equal("DO5[ON]", Label(form, "Button_DO5"))
        Assert.Empty(Messages(Sub() form.Close()))
    End Sub

End Class
