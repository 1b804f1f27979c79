''' <summary>
''' Builds ActionScript 3 Tween code from the form's input fields and copies each generated block to
''' the clipboard. The generate button fills four output boxes, and each copy button reads one of
''' them, so copying before generating copies empty or stale text. Clicking the label opens a fixed
''' address through the Windows shell.
''' </summary>
Public Class Form1

    Private Sub btnCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCode.Click

        txtImport.Text = "import fl.transitions.Tween;" & vbNewLine & "import fl.transitions.easing.*;" & vbNewLine & "import fl.transitions.TweenEvent;"
        txtVariables.Text = "var " & txtName.Text & ":Tween;"
        ' Field text is inserted exactly as typed. The doubled quotes put the property name inside
        ' an ActionScript string literal, and the final true makes the duration count in seconds.
        txtTweenCode.Text = txtName.Text & " = new Tween(" & txtObject.Text & ",""" & cboAtt.Text & """," & cboFx.Text & "," & txtStart.Text & "," & txtEnd.Text & "," & txtSeconds.Text & ",true);"
        ' The handler name is the tween name plus "End", so "fade" gives fadeEnd. The handler
        ' removes its own listener, so it runs once per tween.
        txtCompletefunction.Text = txtName.Text & ".addEventListener(TweenEvent.MOTION_FINISH," & txtName.Text & "End);" & vbNewLine & "function " & txtName.Text & "End(event:Event):void{" & vbNewLine & _
        txtName.Text & ".removeEventListener(TweenEvent.MOTION_FINISH," & txtName.Text & "End);" & vbNewLine & _
        "////////////do something" & vbNewLine & _
        "}"

    End Sub

    Private Sub btnCopyImports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyImports.Click

        Clipboard.SetDataObject(txtImport.Text)

    End Sub

    Private Sub btnCopyVariables_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyVariables.Click

        Clipboard.SetDataObject(txtVariables.Text)

    End Sub

    Private Sub btnCopyTween_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyTween.Click

        Clipboard.SetDataObject(txtTweenCode.Text)

    End Sub

    Private Sub btnCopyComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyComplete.Click

        Clipboard.SetDataObject(txtCompletefunction.Text)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        OpenFile("http://www.samplestudio.example")
    End Sub

    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As IntPtr, ByVal lpOperation As String, _
     ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, _
     ByVal nShowCmd As Integer) As IntPtr

    Private Sub OpenFile(ByVal sURL As String)
        ' An empty address returns before the shell is called.
        If sURL = "" Then Exit Sub
        ' No owner window is passed. The value 1 shows the window normally.
        ShellExecute(IntPtr.Zero, "open", sURL, "", "", 1)
    End Sub

End Class
