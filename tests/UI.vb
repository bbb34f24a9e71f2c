' Test helpers that drive the real forms as a user does: they find controls by name, click
' buttons, and close the modal box that a click opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module UI
    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Sub Click(ByVal form As Form, ByVal name As String)
        Find(Of Button)(form, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Starts a timer, runs click, and when a modal box has opened hands it to look and closes it.
    ''' Returns once the click has returned.
    ''' </summary>
    Sub WithBox(ByVal click As Action, ByVal look As Action(Of Form))
        Dim seen As Boolean = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible Then
                                           timer.Stop()
                                           seen = True
                                           Try
                                               look(f)
                                           Finally
                                               f.Close()
                                           End Try
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
        Assert.True(seen, "no box opened")
    End Sub

    ''' <summary>The text of a message box, which Mono's MessageBox form keeps in msgbox_text.</summary>
    Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>Lets the forms' timers tick.</summary>
    Sub Pump()
        For i = 1 To 10
            Threading.Thread.Sleep(10)
            Application.DoEvents()
        Next
    End Sub

    Function Shown(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Module
