''' <summary>
''' Declares the program's option enumerations, each with explicit numeric values: the encryption
''' action, the auto-save folder choice, page-width sizes and the document save format.
''' </summary>
Module Enums
    Enum EncryptionType
        Encrypt = 0
        Decrypt = 1
        ChangePassword = 2
    End Enum
    Enum AutoSaveDirectory
        Desktop = 0
        MyDocuments = 1
        Programs = 2
        ProgramFiles = 3
        Temp = 4
        Custom = 5
        AppDataRoaming = 6
    End Enum
    ''' <summary>
    ''' C6 and DL both equal 11, so the value 11 can't tell them apart when mapped back to a name.
    ''' </summary>
    Enum PageWidthSM
        A4 = 21
        A6 = 10
        A5 = 15
        A3 = 30
        B5 = 18
        B4 = 25
        B3 = 35
        C6 = 11
        C5 = 16
        C4 = 23
        DL = 11
    End Enum
    Enum DocumentFormat
        Rtf = 0
        Plain = 1
        Xml = 2
        WebPage = 3
    End Enum
End Module
