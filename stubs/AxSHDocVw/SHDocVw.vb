' Stand-in for the SHDocVw interop enums (Internet Explorer's WebBrowser type library) the code uses,
' with IE's values.
Namespace SHDocVw

    Public Enum tagREADYSTATE
        READYSTATE_UNINITIALIZED = 0
        READYSTATE_LOADING = 1
        READYSTATE_COMPLETE = 4
    End Enum

    Public Enum OLECMDID
        OLECMDID_SAVE = 3
    End Enum

    Public Enum OLECMDEXECOPT
        OLECMDEXECOPT_DONTPROMPTUSER = 2
    End Enum

End Namespace
