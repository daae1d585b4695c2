''' <summary>Issue 4: connect, work offline, the system tree, processor info, save and discard, memory read.</summary>
Public Class ConnectTests

    Private Shared Function Labels(ByVal nodes As TreeNodeCollection) As String()
        Return nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray()
    End Function

    <Fact>
    Public Sub ConnectListsTheGatewayProcessorsAndTheirZones()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start(), "--gateway", "1,3")
                   Assert.True(f.bolOnline)
                   Dim systems = Labels(f.SystemTreeView.Nodes)
                   Assert.Equal(2, systems.Length)
                   Assert.StartsWith("(S-01)   ", systems(0))
                   Assert.StartsWith("(S-03)   ", systems(1))
                   Assert.StartsWith("(Z-01)   ", f.SystemTreeView.Nodes(0).Nodes(0).Text)
               End Sub)
    End Sub
End Class
