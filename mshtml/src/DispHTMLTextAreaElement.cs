/*
 * Declares the late-bound dispatch view of a COM text area element, so managed code can scroll it
 * into view and get or set its text by DispId through IDispatch.
 */
namespace mshtml {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("3050F521-98B5-11CF-BB82-00AA00BDCE0B")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeIdentifier()]
    public interface DispHTMLTextAreaElement {
        
        [DispId(-2147417093)]
        [MethodImpl(MethodImplOptions.PreserveSig)]
        void scrollIntoView([In, Optional, MarshalAs(UnmanagedType.Struct)] object varargStart);
        
        /// <summary>
        /// The input text and option button views use this same DispId for value, so all three
        /// reach the same dispatch member number.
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
    }
}
