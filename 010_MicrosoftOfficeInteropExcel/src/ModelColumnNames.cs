/*
 * Declares a dispatch-only COM interface that the runtime implements. Each member call becomes an
 * IDispatch invocation keyed by its DispId, so the DispId values decide what the COM object runs,
 * not the member names or their order. The type is a read-only collection: Count gives its size,
 * and Item and the default indexer fetch one ModelColumnName by a VARIANT index. The hidden
 * GetEnumerator under DispId -4, the standard new-enum ID, goes through a custom marshaler that
 * wraps the object's IEnumVARIANT as an IEnumerator, so foreach works. Application, Creator and
 * Parent lead back to owning objects.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this GUID makes the runtime supply the implementation, so the GUID must match
    /// the COM interface's IID exactly.
    /// </summary>
    [ComImport]
    [Guid("000244E6-0000-0000-C000-000000000046")]
    [InterfaceType(2)]
    [TypeLibType(4096)]
    public interface ModelColumnNames : System.Collections.IEnumerable
    {
        // Properties
        [DispId(0x94)]
        Microsoft.Office.Interop.Excel.Application Application
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x94)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x95)]
        Microsoft.Office.Interop.Excel.XlCreator Creator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x95)]
            get;
        }

        [DispId(0x76)]
        int Count
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x76)]
            get;
        }

        /// <summary>
        /// DispId 0x96 is 150 in decimal; the format interfaces below write the same Parent ID as
        /// 150.
        /// </summary>
        [DispId(0x96)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x96)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        // Methods
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(1024)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// Item uses DispId 170, which is 0xAA. Its index is typed object and marshaled as a
        /// VARIANT, so any VARIANT-convertible value can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(170)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Microsoft.Office.Interop.Excel.ModelColumnName Item([In, MarshalAs(UnmanagedType.Struct)] object Index);

        // Indexers
        [DispId(0), IndexerName("_Default")]
        Microsoft.Office.Interop.Excel.ModelColumnName this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            // DispId 0 is the default-member ID. IndexerName gives the indexer the metadata name
            // _Default, and TypeLibFunc 1024 marks it hidden, leaving Item as the visible lookup.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [TypeLibFunc(1024)]
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
