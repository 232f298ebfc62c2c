''' <summary>
''' Drives the dialog as its caller does: NewDialog adds three rules, ShowAndAct queues a user
''' action on a timer before blocking in ShowDialog, and each test checks the returned DialogResult
''' and, for OK, which nodes stay checked.
''' </summary>
Public Class RuleActivationTests

    ' Shows the dialog as its caller does and, once it is up, lets the user act on it.
    Private Shared Function ShowAndAct(dialog As Rule_Activation, act As Action) As DialogResult
        Dim timer As New Timer With {.Interval = 200}
        ' The action runs from a Tick because ShowDialog runs a modal loop and does not return
        ' until the dialog closes; Stop comes first so the tick fires once.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   act()
                               End Sub
        timer.Start()
        Dim result = dialog.ShowDialog()
        timer.Dispose()
        Return result
    End Function

    Private Shared Function NewDialog() As Rule_Activation
        Dim dialog As New Rule_Activation()
        dialog.TreeView1.Nodes.Add("Greeting")
        dialog.TreeView1.Nodes.Add("Farewell")
        dialog.TreeView1.Nodes.Add("Weather")
        Return dialog
    End Function

    <Fact>
    Public Sub OkHandsBackTheCheckedRule()
        Using dialog = NewDialog()
            Dim result = ShowAndAct(dialog, Sub()
                                                ' Nodes(1) is Farewell, the only text the assertion
                                                ' expects.
                                                dialog.TreeView1.Nodes(1).Checked = True
                                                dialog.OK_Button.PerformClick()
                                            End Sub)
            Assert.Equal(DialogResult.OK, result)
            Dim checkedRules = dialog.TreeView1.Nodes.Cast(Of TreeNode)().Where(Function(n) n.Checked).Select(Function(n) n.Text)
            Assert.Equal({"Farewell"}, checkedRules)
        End Using
    End Sub

    <Fact>
    Public Sub CancelHandsBackCancel()
        Using dialog = NewDialog()
            Dim result = ShowAndAct(dialog, Sub() dialog.Cancel_Button.PerformClick())
            Assert.Equal(DialogResult.Cancel, result)
        End Using
    End Sub

End Class
