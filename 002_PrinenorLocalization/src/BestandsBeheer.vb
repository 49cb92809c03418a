''' <summary>
''' Twenty-eight text keys, valued 0 to 27, for the file browser, its context menu, uploads and
''' folder rights.
''' </summary>
Public Enum BestandsBeheer
    FileBrowser
    UntitledPage
    AnnuleerBtn
    BestandVerwijderenMelding
    CreateFolderContextMenuItem
    DeleteFileContextMenuItem
    DeleteFolderContextMenuItem
    DownloadFileContextMenuItem
    EigenGroepTreeNode
    FilesUploadenBtn
    FilesUploadenMelding
    FilesUploadenSubMelding
    GeenBestandenMelding
    ''' <summary>
    ''' geenBestandsBeheerRechtenMelding keeps its lower-case start in its key, as names are used
    ''' exactly as declared.
    ''' </summary>
    geenBestandsBeheerRechtenMelding
    GeenSessieMelding
    GewijzigdTH
    GrootteTH
    NaamTH
    PopupBtn
    PopupTitle
    PopupVerversenBtn
    RechtenContainerTitle
    RenameFileContextMenuItem
    RenameFolderContextMenuItem
    TypeTH
    UpdateRechtenBtn
    UploadenContainerTitle
    ConfirmMsgText
End Enum
