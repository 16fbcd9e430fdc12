' Shows the user's SkyDrive web folders as a tree. The constructor connects a SkyDriveManager with
' the given credentials, fetches the folder hierarchy as XML and mirrors it into SkyDriveTreeView.
' Each tree node keeps its XmlNode in Tag, so SelectedFolderPath can read that node's "Path"
' attribute.
Imports ConstructionProject.SkyDriveIntegration
Imports System.Xml

Public Class SkyDriveBrowserDialog

    Public Sub New(login As String, password As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim man As New SkyDriveManager(login, password, SM.sdReadyForImportRestr)
        Dim xFolders As XmlNode
        man.Connect()
        xFolders = man.ListAllWebFolders()

        SkyDriveTreeView.Nodes.Clear()
        AddTreeViewChildNodes(SkyDriveTreeView.Nodes, xFolders)
    End Sub

    Public ReadOnly Property SelectedFolderPath() As String
        Get
            ' A node must be selected, and its XML element must carry a "Path" attribute.
            Return CType(SkyDriveTreeView.SelectedNode.Tag, XmlNode).Attributes("Path").InnerText
        End Get
    End Property

    Private Sub AddTreeViewChildNodes(treeNodes As TreeNodeCollection, xRoot As XmlNode)
        ' Each child element needs a "Name" attribute for its label, and children are added
        ' depth-first in document order.
        For Each xNode As XmlNode In xRoot.ChildNodes
            Dim xAttr As XmlAttribute = xNode.Attributes("Name")
            Dim newTreeNode As TreeNode = treeNodes.Add(xAttr.InnerText)
            newTreeNode.Tag = xNode
            AddTreeViewChildNodes(newTreeNode.Nodes, xNode)

            ' Calling EnsureVisible on a leaf expands all its ancestors, so the whole tree opens
            ' down to every leaf.
            If newTreeNode.Nodes.Count = 0 Then
                newTreeNode.EnsureVisible()
            End If
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
