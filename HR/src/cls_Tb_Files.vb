''' <summary>
''' EmploFile only creates this; no member of it is called.
''' </summary>
Public Class cls_Tb_Files
End Class
