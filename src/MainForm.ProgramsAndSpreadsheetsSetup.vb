Partial Public Class MainForm

    Public Sub programs_setup()
        ' The programs of the side tree; Cextprograms starts the one chosen.
        treeView1.Visible = True
        treeView1.Nodes.Clear()
        Dim root As TreeNode = treeView1.Nodes.Add("Programs")
        For Each name As String In New String() {"UnitsPro", "ChemDesigner", "Prosim", "Spreadsheets"}
            root.Nodes.Add(name)
        Next
        treeView1.ExpandAll()
    End Sub

    Public Sub spreadsheet_setup()
        ' The workbooks of the side tree, named as Cspreadsheet_Setup matches them.
        treeView1.Visible = True
        treeView1.Nodes.Clear()
        Dim root As TreeNode = treeView1.Nodes.Add("Spreadsheets")
        For Each name As String In New String() {"xHeat Transfer", "xPiping", "xCosting", "xFluid Transfer"}
            root.Nodes.Add(name)
        Next
        treeView1.ExpandAll()
    End Sub
End Class
