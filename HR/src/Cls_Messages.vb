''' <summary>
''' Shows three fixed message boxes, one warning and two errors, with right-aligned, right-to-left
''' reading text. Every caller gets the same wording for each case, and each call blocks until the
''' user clicks OK.
''' </summary>
Public Class Cls_Messages
    Public Sub DataNoteComplete()
        MessageBox.Show("يرجى استكمال البيانات المطلوبة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
    End Sub

    Public Sub InvaliedConnections()
        MessageBox.Show("تعذر الاتصال بقاعدة البيانات", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
    End Sub

    Public Sub InvaliedUser()
        MessageBox.Show("اسم المستخدم أو كلمة المرور غير صحيحة", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
    End Sub
End Class
