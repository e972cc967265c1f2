''' <summary>
''' Dialog that stores the chosen route-loading mode in the shared modMain.RouteLoadOption, then
''' closes; Cancel closes without touching that setting.
''' </summary>
Public Class dfrmRouteOptions

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    ' With no option checked, RouteLoadOption keeps its previous value.
    If rbRetrieve.Checked Then
      modMain.RouteLoadOption = RouteLoadOptions.Retrieve
    ElseIf rbCreateRoute.Checked Then
      modMain.RouteLoadOption = RouteLoadOptions.Create
    ElseIf rbChangeRoute.Checked Then
      modMain.RouteLoadOption = RouteLoadOptions.Change
    End If

    Me.Close()
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.Close()
  End Sub
End Class
