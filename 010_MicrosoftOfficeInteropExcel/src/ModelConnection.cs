/*
 * Declares a dispatch-only COM interface whose calls the runtime routes through IDispatch by
 * DispId. Besides the Application, Creator and Parent back-links it shares with the other
 * interfaces here, it exposes a readable and writable command text and command type. It also
 * exposes a read-only connection object returned as a bare IDispatch, and a CalculatedMembers
 * collection. CommandText and CommandType are set through separate dispatch calls, so nothing in
 * this declaration orders them or checks that they agree.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("000244D1-0000-0000-C000-000000000046")]
    [InterfaceType(2)]
    [TypeLibType(4096)]
    public interface ModelConnection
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

        [DispId(0x96)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x96)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// CommandText is typed object and marshaled as a VARIANT in both directions, so any
        /// VARIANT-convertible value can be passed in. This declaration does no checking of its
        /// own.
        /// </summary>
        [DispId(0x725)]
        object CommandText
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x725)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x725)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }

        /// <summary>
        /// The getter and setter both carry DispId 0x726. If they differed, a write would reach a
        /// different member than the one a read returns.
        /// </summary>
        [DispId(0x726)]
        Microsoft.Office.Interop.Excel.XlCmdType CommandType
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x726)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x726)]
            [param: In]
            set;
        }

        /// <summary>
        /// The result comes back as a late-bound IDispatch wrapped in object, so callers use
        /// dynamic or a cast to reach its members.
        /// </summary>
        [DispId(0x81a)]
        object ADOConnection
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x81a)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// This property has a getter only, under DispId 0x84d, and returns the collection as an
        /// interface pointer.
        /// </summary>
        [DispId(0x84d)]
        Microsoft.Office.Interop.Excel.CalculatedMembers CalculatedMembers
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x84d)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
