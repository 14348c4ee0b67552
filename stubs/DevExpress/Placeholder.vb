' Stand-in for DevExpress: namespace placeholder until the controls land.
Namespace DevExpress.XtraEditors
End Namespace
