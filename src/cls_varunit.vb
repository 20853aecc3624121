''' <summary>
''' Form4 holds four of these (obj_mvarunit1 to 4) and uses none of their members.
''' </summary>
Public Class cls_varunit

End Class
