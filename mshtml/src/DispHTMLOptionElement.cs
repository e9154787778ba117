/*
 * Exposes a COM option element through late-bound IDispatch calls, so each member is reached by
 * its DispId rather than by its position. The Guid together with TypeIdentifier lets this local
 * copy stand in for an equivalent interface of the same identity. Callers can scroll the option
 * into view and read or change its text and selection state.
 */
namespace mshtml {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("3050F52B-98B5-11CF-BB82-00AA00BDCE0B")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeIdentifier()]
    public interface DispHTMLOptionElement {
        
        /// <summary>
        /// varargStart is optional and is marshaled as a VARIANT, so callers may omit it entirely.
        /// </summary>
        [DispId(-2147417093)]
        [MethodImpl(MethodImplOptions.PreserveSig)]
        void scrollIntoView([In, Optional, MarshalAs(UnmanagedType.Struct)] object varargStart);
        
        /// <summary>
        /// Text crosses the COM boundary as a BSTR in both directions.
        /// </summary>
        [DispId(-2147417085)]
        string innerText {
            [DispId(-2147417085)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(-2147417085)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1001)]
        bool selected {
            [DispId(1001)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
            [DispId(1001)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            set;
        }
    }
}
