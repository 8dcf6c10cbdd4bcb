' The code-behind of part 007 is declared without an access modifier (Friend); its generated page class is Public.
Partial Public Class navigation_administration
End Class
