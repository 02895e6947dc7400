Option Strict On
Option Explicit On


Partial Public Class WinResourceFile

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property table() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("table", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property task_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("task_32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property test_main_page_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("test_main-page-bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property test_main_page_bg1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("test_main-page-bg1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property test_sub_page_background() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("test_sub-page-background", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property test_sub_page_background1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("test_sub-page-background1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_01", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_02_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_02_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_03() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_03", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_03_3mid() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_03_3mid", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_03_4mid() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_03_4mid", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_04() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_04", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_05_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_05_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property tex_b_c_06() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tex_b_c_06", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property texbox_bg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("texbox_bg", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property text_view() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("text_view", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property trans_mob_32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("trans_mob_32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property trans_no_32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("trans_no_32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property unallocated1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("unallocated1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property unallocated11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("unallocated11", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavailable_Common_Msg() As String
        Get
            Return ResourceManager.GetString("Unavailable_Common_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavailable_Credit_Msg() As String
        Get
            Return ResourceManager.GetString("Unavailable_Credit_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavailable_CreditAuthorized_Msg() As String
        Get
            Return ResourceManager.GetString("Unavailable_CreditAuthorized_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavailable_Customer_Msg() As String
        Get
            Return ResourceManager.GetString("Unavailable_Customer_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavailable_Invoice_Address() As String
        Get
            Return ResourceManager.GetString("Unavailable_Invoice_Address", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavailable_Payment_ToSave() As String
        Get
            Return ResourceManager.GetString("Unavailable_Payment_ToSave", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavilable_Dealer_Msg() As String
        Get
            Return ResourceManager.GetString("Unavilable_Dealer_Msg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Public Shared ReadOnly Property Unavilable_PhoneNumberMsg() As String
        Get
            Return ResourceManager.GetString("Unavilable_PhoneNumberMsg", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property undo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("undo", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property undo_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("undo 24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property undo1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("undo1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property undo3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("undo3", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property unknown() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("unknown", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property update() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("update", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property URU_check() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("URU_check", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property URU_icon_0() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("URU-icon-0", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property users1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("users1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property users4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("users4", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property validate1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("validate1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property view() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("view", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property wallet_closed_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("wallet_closed 24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property wcs_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("wcs_logo", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property wcs_tp() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("wcs_tp", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property word_document() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("word_document", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property workplace() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("workplace", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Public Shared ReadOnly Property xls() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("xls", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

End Class
