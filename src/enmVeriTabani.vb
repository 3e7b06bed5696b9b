' Local data sets that SiteNoteSync.LoadVideoTable names when it logs what it loaded.
Public Enum enmVeriTabani
    dt_VideoIcerikLists
End Enum
