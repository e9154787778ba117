/*
 * Declares the late-bound dispatch view of a COM option button element. Managed code can scroll it
 * into view, read or write its value, and query or change whether it is checked, with every call
 * routed by DispId through IDispatch.
 */
namespace mshtml {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("3050F509-98B5-11CF-BB82-00AA00BDCE0B")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeIdentifier()]
    public interface DispIHTMLOptionButtonElement {
        
        [DispId(-2147417093)]
        [MethodImpl(MethodImplOptions.PreserveSig)]
        void scrollIntoView([In, Optional, MarshalAs(UnmanagedType.Struct)] object varargStart);
        
        /// <summary>
        /// Like value in the text views, it is passed as a BSTR and shares their DispId.
        /// </summary>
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
        
        /// <summary>
        /// The @ prefix escapes the C# keyword, so the dispatched member keeps the plain name
        /// checked.
        /// </summary>
        [DispId(2009)]
        bool @checked {
            [DispId(2009)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
            [DispId(2009)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            set;
        }
    }
}
