' Stand-in for the maker's NORVORA library: the base form of its dialogs. The user's sign-in and
' rights are not rebuilt; the two levels are plain properties that nothing checks.
Public Class myBaseForm
    Inherits Form

    Public Enum enumFormSecurityLevel
        [ReadOnly]
    End Enum

    Public Property SecurityLevel As enumFormSecurityLevel
    Public Property UserLevel As User.UserLevelFlag
End Class

Public Class User
    Public Enum UserLevelFlag
        [ReadOnly]
    End Enum
End Class
