' Plain stand-in for DevExpress.XtraTreeList.Nodes.TreeListNode: a WinForms TreeNode that keeps the data record it shows.
Namespace DevExpress.XtraTreeList.Nodes
    Public Class TreeListNode
        Inherits TreeNode

        Public Sub New(text As String, dataRecord As Object)
            MyBase.New(text)
            Me.DataRecord = dataRecord
        End Sub

        Public ReadOnly Property DataRecord As Object

        Public ReadOnly Property TreeList As TreeList
            Get
                Return TryCast(TreeView, TreeList)
            End Get
        End Property
    End Class
End Namespace
