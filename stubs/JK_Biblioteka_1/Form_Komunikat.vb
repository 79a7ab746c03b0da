' Replaces the message form of the outside JK_Biblioteka_1 library; Komunikat fills it.
Public Class Form_Komunikat

End Class
