Public Class Form_91_XMLtest

    Private Sub Form_91_XMLtest_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
        Form_00_index.Show()
    End Sub

    ''' <summary>
    ''' Parses the text box as XML and shows its elements as a tree: each node is the element name
    ''' with its attributes, and a leaf element also shows its value.
    ''' </summary>
    Private Sub Btn_Parse_Click(sender As Object, e As EventArgs) Handles Btn_Parse.Click
        TreeView_XML.Nodes.Clear()
        Try
            TreeView_XML.Nodes.Add(Xml_Node(XElement.Parse(Txt_XML.Text)))
            TreeView_XML.ExpandAll()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function Xml_Node(el As XElement) As TreeNode
        Dim node As New TreeNode(el.Name.LocalName & String.Concat(el.Attributes.Select(Function(a) " " & a.ToString)) & If(el.HasElements, "", " = " & el.Value))
        For Each child As XElement In el.Elements
            node.Nodes.Add(Xml_Node(child))
        Next
        Return node
    End Function
End Class
