''' <summary>
''' Checks the XML reader window on files opened in the editor: well-formed XML must show as a tree,
''' while malformed XML must give a message and no tree, each file being written to the temp folder
''' and opened before the menu click.
''' </summary>
Public Class XmlReaderTests

    <Fact>
    Public Sub TreeFollowsTheOpenFile()
        UI.Run(Sub()
                   Dim Xml As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter notes.xml")
                   IO.File.WriteAllText(Xml, "<notes owner=""ann""><note>Milk</note><note/></notes>")
                   UI.Main()
                   OpenText(Xml)

                   Forms.main.XmlReaderToolStripMenuItem.PerformClick()
                   Dim Root As TreeNode = Forms.frmXml.tvXml.Nodes.Cast(Of TreeNode).Single
                   Assert.Equal("notes", Root.Text)
                   ' Attributes become child nodes in "name = value" form ahead of elements, so
                   ' the two note elements sit at indexes 1 and 2.
                   Assert.Equal({"owner = ann", "note", "note"}, Root.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                   Assert.Equal("Milk", Root.Nodes(1).Nodes(0).Text)
                   Assert.Equal(0, Root.Nodes(2).Nodes.Count)
                   Forms.frmXml.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FileThatIsNotXmlGivesTheMessageAndNoTree()
        UI.Run(Sub()
                   Dim NotXml As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter not.xml")
                   ' The root is never closed, so parsing reaches the end of the text, which the
                   ' message check looks for.
                   IO.File.WriteAllText(NotXml, "<notes>")
                   UI.Main()
                   OpenText(NotXml)

                   Dim Message = UI.AnswerMessage("OK")
                   Forms.main.XmlReaderToolStripMenuItem.PerformClick()
                   Assert.Contains("end of file", Message(), StringComparison.OrdinalIgnoreCase)
                   Assert.Equal(0, Forms.frmXml.tvXml.Nodes.Count)
               End Sub)
    End Sub

End Class
