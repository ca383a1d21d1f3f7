Namespace Crossroads.Model

Public Class AppUser
    ''' <summary>
    ''' The user this application is signed in as; Nothing before anyone has logged in.
    ''' </summary>
    Public Shared Property LoggedInUser As AppUser

    Public Property ID As Integer

    Public Enum ReturnCode
        None = 0
    End Enum
End Class

End Namespace
