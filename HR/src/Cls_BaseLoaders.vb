''' <summary>
''' Holds three values set by the caller, a staff id string and two integers named UseWebSetting and
''' MedicaPlucLanguage, as plain get/set properties with no validation and with defaults of Nothing
''' and zero; each instance also creates its own message and general helper objects.
''' </summary>
Public Class Cls_BaseLoaders
    Private cls_massges As New Cls_Messages

    Dim cls_general As New cls_general
    Private _StrStaffId As String
    Public Property StrStaffId() As String
        Get
            Return _StrStaffId
        End Get
        Set(ByVal value As String)
            _StrStaffId = value
        End Set
    End Property
    Private _UseWebSetting As Int32
    Public Property UseWebSetting() As Int32
        Get
            Return _UseWebSetting
        End Get
        Set(ByVal value As Int32)
            _UseWebSetting = value
        End Set
    End Property
    Private _MedicaPlucLanguage As Int32
    Public Property MedicaPlucLanguage() As Int32
        Get
            Return _MedicaPlucLanguage
        End Get
        Set(ByVal value As Int32)
            _MedicaPlucLanguage = value
        End Set
    End Property


End Class
