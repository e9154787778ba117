/*
 * Declares the late-bound dispatch view of a COM text input element. Its members match the text
 * area view in DispId and marshaling, so calling code written against one maps directly onto the
 * other.
 */
namespace mshtml {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("3050F520-98B5-11CF-BB82-00AA00BDCE0B")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeIdentifier()]
    public interface DispIHTMLInputTextElement {
        
        /// <summary>
        /// scrollIntoView carries the same DispId in all four element views here.
        /// </summary>
        [DispId(-2147417093)]
        [MethodImpl(MethodImplOptions.PreserveSig)]
        void scrollIntoView([In, Optional, MarshalAs(UnmanagedType.Struct)] object varargStart);
        
        [DispId(-2147413011)]
        string value {
            [DispId(-2147413011)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(-2147413011)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
