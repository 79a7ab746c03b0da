''' <summary>
''' The worker card of the two-screen board. The value labels are Public so the owning form fills
''' each row; Label_Strata marks a loss.
''' </summary>
Public Class UserControl2

End Class
