<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives FormElectric1 as a user does: shows it, clicks its buttons and menu items, and answers
' the message boxes and dialogs that a click opens.
Friend Module FormDriver

    Function OpenWindow() As FormElectric1
        Dim form As New FormElectric1()
        form.Show()
        Return form
    End Function

    ' Clicks the button or menu item. Each window that the click opens is handed to answer, or else
    ' its OK button is pressed. Returns the message of each window opened.
    Function Click(ByVal target As Object, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim opened As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If TypeOf window Is FormElectric1 OrElse Not window.Visible Then Continue For
                                       opened.Add(MessageText(window))
                                       If answer Is Nothing Then Press(window, "OK") Else answer(window)
                                   Next
                               End Sub
        timer.Start()
        CallByName(target, "PerformClick", CallType.Method)
        timer.Stop()
        timer.Dispose()
        Return opened
    End Function

    ' Mono's message box draws its text, which it keeps in a private field.
    Private Function MessageText(ByVal window As Form) As String
        Dim field = window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, window.Text, CStr(field.GetValue(window)))
    End Function

    ' Clicks the control inside the window whose text, without its access key, is the one given.
    Sub Press(ByVal window As Control, ByVal text As String)
        For Each child As Control In window.Controls
            If child.Text.Replace("&", "") = text Then
                CallByName(child, "PerformClick", CallType.Method)
                Return
            End If
            Press(child, text)
        Next
    End Sub

    Function Rounded(ByVal box As TextBox) As Decimal
        Return Math.Round(CDec(box.Text), 2)
    End Function
End Module
