''' <summary>
''' Login outcome codes, numbered explicitly from 1 through 5.
''' </summary>
Public Enum LoginCode
    Login = 1
    Logout = 2
    InvalidUserNameOrPassword = 3
    AccessDenied = 4
    Anonymous = 5
End Enum
