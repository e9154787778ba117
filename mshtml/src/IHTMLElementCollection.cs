/*
 * Wraps a COM collection of HTML elements so managed code can enumerate it with foreach or fetch a
 * single entry through item.
 */
namespace mshtml {
    using System.Collections;
    using System.Reflection;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("3050F21F-98B5-11CF-BB82-00AA00BDCE0B")]
    [TypeIdentifier()]
    [DefaultMember("item")]
    public interface IHTMLElementCollection : IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard new-enum member, and the custom marshaler turns the returned
        /// COM enumerator into an IEnumerator, which is what lets foreach work.
        /// </summary>
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMa" +
            "rshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b0" +
            "3f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 marks item as the default value member, matching DefaultMember, and both name
        /// and index are optional VARIANTs.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object item([In, Optional, MarshalAs(UnmanagedType.Struct)] object name, [In, Optional, MarshalAs(UnmanagedType.Struct)] object index);
    }
}
