' Word's Cell COM interface, found by its GUID; TypeIdentifier lets it match the Word type, and
' Range, with dispatch ID 0, is its default member.
Namespace Microsoft.Office.Interop.Word
<System.Runtime.InteropServices.ComImport(),  _
 System.Runtime.InteropServices.Guid("0002094E-0000-0000-C000-000000000046"),  _
 System.Runtime.InteropServices.TypeIdentifierAttribute(),  _
 System.Reflection.DefaultMember("Range")>  _
Public Interface Cell
    #Region "IDispatch Member"
    
    <System.Runtime.InteropServices.DispId(0)>  _
    ReadOnly Property Range() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.[Interface])> Range
        
    #End Region
End Interface
End Namespace
