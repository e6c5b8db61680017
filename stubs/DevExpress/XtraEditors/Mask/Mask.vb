' Stand-in for DevExpress XtraEditors.Mask (not available here): mask settings of TextEdit.
Namespace Global.DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        Numeric
        RegEx
        Regular
        Simple
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
    End Class
End Namespace
