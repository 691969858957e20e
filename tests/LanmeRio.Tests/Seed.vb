''' <summary>What the back-end stand-in is seeded with (stubs/Backend/seed.xml).</summary>
Public Module Seed
    Public Const Cmy As String = "ACME"
    Public Const User As String = "admin"
    Public Const Password As String = "secret"
End Module
