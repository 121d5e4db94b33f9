'The forms an employer files: AppInfo.FormType and the intForm codes of MarkFilesCreated.
Public Enum FilingType
    W2 = 1
    NEC = 2
    W2_NEC = 3
End Enum
