''' <summary>The main panel's buttons answer a click.</summary>
Public Class Panel
    <Fact>
    Public Sub EveryWiredControlLogsALine()
        Start({}, Sub(window)
                      Dim panel = DirectCast(window, DiscountForm)
                      Dim silent As New List(Of String)
                      panel.TxtTutarDepartman.Text = "5"
                      panel.TxtTutarOdeme.Text = "5"
                      ' The amount prompt of Button36 is a modal dialog: close it once it is up.
                      AddHandler Application.Idle, AddressOf CloseDialogs
                      For Each button As Button In {panel.Button2, panel.Button4, panel.Button6, panel.Button12, panel.Button5, panel.Button15,
                                                    panel.Button9, panel.Button10, panel.Button37, panel.Button3, panel.Button20, panel.Button54,
                                                    panel.Button30, panel.Button28, panel.Button29, panel.Button1, panel.AddButton, panel.ConfirmButton,
                                                    panel.Button32, panel.Button33, panel.Button35, panel.Button34, panel.ActionButton51,
                                                    panel.RefreshButton, panel.CloseButton, panel.DeleteButton, panel.CancelButton, panel.ActionButton46,
                                                    panel.ActionButton47, panel.ActionButton48, panel.ActionButton50, panel.ApplyButton, panel.ExitButton,
                                                    panel.BackButton, panel.HelpButton, panel.Button36, panel.NextButton, panel.Button51,
                                                    panel.ActionButton52, panel.Button38, panel.DepkaydetButton}
                          panel.TabControl1.SelectedTab = DirectCast(button.Parent, TabPage)
                          Dim lines As Integer = panel.ItemList.Items.Count
                          button.PerformClick()
                          If panel.ItemList.Items.Count = lines Then silent.Add(button.Text)
                      Next
                      RemoveHandler Application.Idle, AddressOf CloseDialogs
                      Assert.Empty(silent)

                      panel.CheckBox1.Checked = Not panel.CheckBox1.Checked
                      Assert.Equal(CStr(panel.CheckBox1.Checked), PosMain.sepetsatis)
                      panel.CheckBox1.Checked = Not panel.CheckBox1.Checked
                      Assert.Equal(CStr(panel.CheckBox1.Checked), PosMain.sepetsatis)
                  End Sub)
    End Sub

    Private Shared Sub CloseDialogs(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(form) form.Modal).ToArray()
            dialog.Close()
        Next
    End Sub
End Class
