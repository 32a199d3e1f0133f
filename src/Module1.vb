''' <summary>
''' Helpers for a TreeView that measure the selected node's depth, reset the tree and three lists
''' together, and write a line to file 1.
''' </summary>
Module Module1

    Function chk_place_in_tree(ByVal tree As TreeView)
        Dim d As Integer
        Dim n As Integer = 0
        ' Depth is the separator count, so with "\" the path "Root\A\B" gives 2 and the root gives
        ' 0; SelectedNode must be set.
        For d = 1 To Len(tree.SelectedNode.FullPath)
            If Mid(tree.SelectedNode.FullPath, d, 1) = tree.PathSeparator Then
                n = n + 1
            End If
        Next
        chk_place_in_tree = n
    End Function
    Function Rensa(ByVal tree As TreeView, ByVal ar1 As ArrayList, ByVal ar2 As ArrayList, ByVal ar3 As ArrayList)
        tree.BeginUpdate()
        tree.Nodes.Clear()
        tree.Nodes.Add("Root")
        ar1.Clear()
        ar2.Clear()
        ar3.Clear()
        tree.EndUpdate()
    End Function

    Function Write_line(ByVal txt As String)
        ' File number 1 must already be open for output.
        PrintLine(1, txt)
    End Function

End Module
