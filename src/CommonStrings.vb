''' <summary>
''' Texts of the main form's dialogs. Command lists separate buttons with "|"; a line feed inside a
''' command starts its note line.
''' </summary>
Friend NotInheritable Class CommonStrings

    ''' <summary>
    ''' The class only supplies shared texts, so the private constructor keeps it from being
    ''' instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    Friend Shared ReadOnly Property RestoreHelp As String = "All data is replaced by the data in the backup, and the program closes. Start it again to see the restored data."
    Friend Shared ReadOnly Property ClearAllItemsCaption As String = "Clear all data?"
    Friend Shared ReadOnly Property ClearAllItemsContent As String = "Every item, its photos and files and every list are deleted. This cannot be undone."
    ''' <summary>
    ''' Commands are split at "|"; ResetAllData clears the data only when command index 0 is chosen,
    ''' so the clearing command must stay first.
    ''' </summary>
    Friend Shared ReadOnly Property ClearAllItemsCommand As String = "&Clear all data|&Keep my data"
    Friend Shared ReadOnly Property ClearAllItemsTitle As String = "All data cleared"
    Friend Shared ReadOnly Property ClearAllItemsText As String = "The program closes now. Start it again to begin with an empty inventory."
    ''' <summary>
    ''' Both FMain help handlers pass this page name to BriteRenApp.ShowHelp.
    ''' </summary>
    Friend Shared ReadOnly Property MainHelp As String = "main.htm"
    Friend Shared ReadOnly Property NewTabletTaskCaption As String = "Reload all default lists?"
    Friend Shared ReadOnly Property NewTabletTaskContent As String = "The lookup lists go back to the lists that come with the program."
    Friend Shared ReadOnly Property NewTabletTaskVerification As String = "&Reload all default lists"
    Friend Shared ReadOnly Property NewTabletTaskVerificationSub As String = "Entries you added to the lists are removed."
    ''' <summary>
    ''' The leading "|" ends the reset command that RunMaintenanceTask joins in front of this text,
    ''' making Keep my lists command 1, which resets nothing.
    ''' </summary>
    Friend Shared ReadOnly Property NewTabletTaskButtons As String = "|&Keep my lists"
    ''' <summary>
    ''' DeleteSelectedItem fills {0} with the selected row's Name through String.Format.
    ''' </summary>
    Friend Shared ReadOnly Property DeleteDataRowTaskCaptionTemp As String = "Delete '{0}'?"
    Friend Shared ReadOnly Property DeleteDataRowTaskContent As String = "The item, its maintenance records, photos and files are deleted. This cannot be undone."
    Friend Shared ReadOnly Property DeleteDataRowTaskVerificationSimple As String = "&Delete|&Keep"
    ''' <summary>
    ''' Description and pattern alternate in pairs, so this offers two choices: CSV files and all
    ''' files.
    ''' </summary>
    Friend Shared ReadOnly Property ExportFilter As String = "CSV file (*.csv)|*.csv|All files (*.*)|*.*"
    Friend Shared ReadOnly Property ExportCompleteTaskCaption As String = "Export complete"
    Friend Shared ReadOnly Property ExportCompleteTaskContent As String = "The list was written to the file."
End Class
