' The form's jobs, run as a user runs them: one class, since its tests share one clipboard.
Public Class FormTests

    ''' <summary>
    ''' Builds a new form and shows it so its controls exist and behave as they do for a user; each
    ''' test disposes it through Using.
    ''' </summary>
    Private Shared Function ShownForm() As Form
        Dim form As New TweenMachine.Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Selects an entry by its text; if the text is not in the list, IndexOf returns -1, which
    ''' clears the selection rather than throwing.
    ''' </summary>
    Private Shared Sub Pick(ByVal form As Form, ByVal combo As String, ByVal item As String)
        Dim box As ComboBox = form.Controls(combo)
        box.SelectedIndex = box.Items.IndexOf(item)
    End Sub

    ''' <summary>
    ''' The expected snippets in the first test come from these inputs; for example, name "t" gives
    ''' "var t:Tween;" and the listener name "tEnd".
    ''' </summary>
    Private Shared Sub GetCode(ByVal form As Form)
        form.Controls("txtName").Text = "t"
        form.Controls("txtObject").Text = "box"
        Pick(form, "cboAtt", "x")
        Pick(form, "cboFx", "Regular.easeIn")
        form.Controls("txtStart").Text = "0"
        form.Controls("txtEnd").Text = "100"
        form.Controls("txtSeconds").Text = "1"
        CType(form.Controls("btnCode"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub GetCodeWritesTheFourSnippets()
        Using form As Form = ShownForm()
            GetCode(form)
            Assert.Equal("import fl.transitions.Tween;" & vbNewLine & "import fl.transitions.easing.*;" & vbNewLine & "import fl.transitions.TweenEvent;", form.Controls("txtImport").Text)
            Assert.Equal("var t:Tween;", form.Controls("txtVariables").Text)
            Assert.Equal("t = new Tween(box,""x"",Regular.easeIn,0,100,1,true);", form.Controls("txtTweenCode").Text)
            Assert.Equal("t.addEventListener(TweenEvent.MOTION_FINISH,tEnd);" & vbNewLine & "function tEnd(event:Event):void{" & vbNewLine & _
                "t.removeEventListener(TweenEvent.MOTION_FINISH,tEnd);" & vbNewLine & "////////////do something" & vbNewLine & "}", form.Controls("txtCompletefunction").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachCopyButtonCopiesItsOwnBox()
        Using form As Form = ShownForm()
            GetCode(form)
            For Each pair As String() In {New String() {"btnCopyImports", "txtImport"}, New String() {"btnCopyVariables", "txtVariables"}, _
                                          New String() {"btnCopyTween", "txtTweenCode"}, New String() {"btnCopyComplete", "txtCompletefunction"}}
                ' Clearing before each click means a button that copies nothing cannot pass by
                ' reusing the text a previous button copied.
                Clipboard.Clear()
                CType(form.Controls(pair(0)), Button).PerformClick()
                Assert.Equal(form.Controls(pair(1)).Text, Clipboard.GetText())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CreditLabelHandsTheSiteToTheOpener()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim opened As String = Path.Combine(folder, "opened")
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Directory.CreateDirectory(folder)
        ' The fake opener writes its first argument to a .part file and then renames it, so the
        ' polled file appears only once it is complete.
        File.WriteAllText(Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & opened & ".part"" && mv """ & opened & ".part"" """ & opened & """" & vbLf)
        ' The script must be executable before the click, so the test waits for chmod to exit.
        Diagnostics.Process.Start("chmod", "+x " & Path.Combine(folder, "xdg-open")).WaitForExit()
        ' Putting the folder first on PATH makes this script win over any real opener.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
        Try
            Using form As Form = ShownForm()
                ' OnClick is protected, so reflection raises the label's Click as a real click
                ' would.
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.Controls("Label1"), New Object() {EventArgs.Empty})
            End Using
            Dim waited As Integer = 0
            ' The opener runs as a separate process, so the test polls for up to 10 seconds in 100
            ' ms steps; if the file never appears, ReadAllText throws.
            Do Until File.Exists(opened) OrElse waited >= 10000
                Threading.Thread.Sleep(100)
                waited += 100
            Loop
            Assert.Equal("http://www.samplestudio.example", File.ReadAllText(opened).Trim())
        Finally
            ' PATH is restored and the folder is removed even when the assertion fails.
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
