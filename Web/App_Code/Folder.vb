Namespace Passwordstate

    Public Class Folder

        ''' <summary>
        ''' Adds a folder under the node ParentID (0 = root) and returns its ID. ManualPermissions: the folder does not take its permissions
        ''' from its nested password lists; PropagatePermissions: its permissions apply to all nested lists and folders. Audited.
        ''' </summary>
        Public Shared Function AddFolder(FolderName As String, Description As String, Guide As String, PreventDragDrop As Boolean,
                                         ManualPermissions As Boolean, PropagatePermissions As Boolean, ParentID As Object) As Integer
            Dim FolderID As Integer = PasswordList.AddNode(ParentID, New Dictionary(Of String, Object) From {
                {"PasswordList", FolderName}, {"Description", Description}, {"Guide", Guide}, {"IsFolder", True}, {"PreventDragDrop", PreventDragDrop},
                {"ManualPermissions", ManualPermissions}, {"PropagatePermissions", PropagatePermissions}})
            Audit.AddAuditing("Folder Added", "Folder '" & FolderName & "' added.", FolderID, 0)
            Return FolderID
        End Function

    End Class

End Namespace
