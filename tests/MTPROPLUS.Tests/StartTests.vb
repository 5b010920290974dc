Public Class StartTests

    <Fact>
    Public Sub Start_opens_the_main_window_with_its_six_tabs()
        Dim tabs As String = Nothing
        OnUi(Sub()
                 For Each open_form In Application.OpenForms.Cast(Of Form)().ToList()
                     open_form.Close()
                 Next
                 Dim app As New Global.MTPRO_PLUS.My.MyApplication
                 Dim look As EventHandler = Sub()
                                                Dim main = Application.OpenForms.OfType(Of Global.MTPRO_PLUS.Main)().FirstOrDefault()
                                                If main IsNot Nothing AndAlso main.Visible AndAlso tabs Is Nothing Then
                                                    tabs = String.Join(",", main.TabControl.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
                                                    main.Close()
                                                End If
                                            End Sub
                 AddHandler Application.Idle, look
                 Try
                     app.Run(New String() {})
                 Finally
                     RemoveHandler Application.Idle, look
                 End Try
             End Sub)
        Assert.Equal("Connection,Personalize,Grain Scale Updates,Software Updates,Grain Scale Information,Diagnostics", tabs)
    End Sub

End Class
