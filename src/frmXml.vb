''' <summary>
''' Shows the structure of the XML file at XMLFilePath as a tree: each element with its
''' attributes and text under it.
''' </summary>
Public Class frmXml
    Public XMLFilePath As String

    Private Sub frmXml_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Not My.Computer.FileSystem.FileExists(XMLFilePath) Then
                MsgBox("No file is open.", vbExclamation)
                Me.Close()
                Exit Sub
            End If
            Dim Document As New Xml.XmlDocument
            Document.Load(XMLFilePath)

            tvXml.Nodes.Clear()
            tvXml.Nodes.Add(GetXmlNode(Document.DocumentElement))
            tvXml.ExpandAll()
        Catch ex As Exception
            ' A file that is not well-formed XML shows the parser's message and no tree.
            MsgBox(ex.Message)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An element gives a node named after it, holding one "name = value" node per attribute, then
    ''' its child elements and its text, in file order.
    ''' </summary>
    Private Function GetXmlNode(ByVal Element As Xml.XmlElement) As TreeNode
        Dim Node As New TreeNode(Element.Name)
        For Each Attribute As Xml.XmlAttribute In Element.Attributes
            Node.Nodes.Add(Attribute.Name & " = " & Attribute.Value)
        Next
        For Each Child As Xml.XmlNode In Element.ChildNodes
            If TypeOf Child Is Xml.XmlElement Then
                Node.Nodes.Add(GetXmlNode(Child))
            ElseIf TypeOf Child Is Xml.XmlText Or TypeOf Child Is Xml.XmlCDataSection Then
                Node.Nodes.Add(Child.Value)
            End If
        Next
        Return Node
    End Function
End Class
