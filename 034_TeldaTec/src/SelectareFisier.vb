' Lets the user pick one file from a single directory. The constructor lists the matching
' top-level files under one root node of the tree view. The Select button, or a double-click on a
' file node, stores that node's text in Fisier and ends the dialog with OK. Cancel and Escape end
' it with Cancel and leave Fisier unchanged, so callers should read Fisier only after an OK
' result.
Imports System.Windows.Forms

Public Class SelectareFisier
    Private m_FisierSelectat As String

    ''' <summary>
    ''' Root node that holds every file node. It uses image index 0 while files use 1, and it is
    ''' never accepted as a choice because it is the only node without a parent.
    ''' </summary>
    Private xParent As New TreeNode("Fisiere F2", 0, 0)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        FisiereF2TreeView.Nodes.Add(xParent)

        ' Only files directly inside MainForm.FisierF2Curent.DirectorIntrare that match
        ' MainForm.Conventie.MascaFisierF2 are listed. If no file matches, the root has no
        ' children, so neither selection path can return OK.
        For Each sViewFile As String In _
            FileIO.FileSystem.GetFiles(MainForm.FisierF2Curent.DirectorIntrare, _
            FileIO.SearchOption.SearchTopLevelOnly, MainForm.Conventie.MascaFisierF2)
            Dim xNewNode As New TreeNode
            With xNewNode
                .Name = FileIO.FileSystem.GetName(sViewFile)
                .Text = FileIO.FileSystem.GetName(sViewFile)
                .SelectedImageIndex = 1
                .ImageIndex = 1
            End With
            xParent.Nodes.Add(xNewNode)
        Next sViewFile
        xParent.Expand()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Property Fisier() As String
        Get
            Return m_FisierSelectat
        End Get
        Set(ByVal Value As String)
            m_FisierSelectat = Value
        End Set
    End Property

    Private Sub RenuntButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenuntButton.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub SelectareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectareButton.Click
        If FisiereF2TreeView.SelectedNode IsNot Nothing AndAlso FisiereF2TreeView.SelectedNode.Parent IsNot Nothing Then
            m_FisierSelectat = FisiereF2TreeView.SelectedNode.Text
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub FisiereF2TreeView_NodeMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles FisiereF2TreeView.NodeMouseDoubleClick
        If e.Node.Parent IsNot Nothing Then
            m_FisierSelectat = e.Node.Text
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub SelectareFisier_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub
End Class
