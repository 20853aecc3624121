''' <summary>
''' Form class whose code declares only a private Integer field t.
''' </summary>
Public Class Form5
    Private t As Integer


End Class
