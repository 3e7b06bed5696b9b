' Result of a logging command (AppStartup.ExecuteCommand) as SiteNoteSync.DeleteRemovedRecords compares it.
Public Enum clsResultType
    Ok = 1
End Enum
