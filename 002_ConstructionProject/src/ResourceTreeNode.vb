Imports System.Runtime.Serialization

''' <summary>
''' A tree node as the settings windows' resources hold it (tv.Nodes…, TreeView1.Nodes…). Their code
''' finds nodes and panels by the node's Name; Mono's TreeNode leaves Name out when it reads a node
''' back from a resource, so this node takes it again from the same entry.
''' </summary>
<Serializable>
Friend Class ResourceTreeNode
    Inherits System.Windows.Forms.TreeNode

    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        MyBase.New(info, context)
        Name = info.GetString("Name")
    End Sub
End Class
