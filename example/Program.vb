' The calling program's part: fills the dialog with the rules named on the command line,
' shows it and prints what the user chose.
Module Program

    Sub Main(args As String())
        Using dialog As New Rule_Activation()
            For Each rule In args
                dialog.TreeView1.Nodes.Add(rule)
            Next
            If dialog.ShowDialog() = DialogResult.OK Then
                Console.WriteLine("OK")
                For Each node As TreeNode In dialog.TreeView1.Nodes
                    If node.Checked Then Console.WriteLine(node.Text)
                Next
            Else
                Console.WriteLine("Cancel")
            End If
        End Using
    End Sub

End Module
