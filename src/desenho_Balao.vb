''' <summary>
''' Declares a public class whose body defines no members.
''' </summary>
Public Class desenho_Balao

End Class
