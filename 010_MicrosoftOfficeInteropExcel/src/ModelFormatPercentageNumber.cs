/*
 * Declares a dispatch-only COM interface pairing two read-write settings, UseThousandSeparator and
 * DecimalPlaces, with the Application, Creator and Parent back-links. Each get or set is a
 * separate IDispatch call addressed by DispId. Its members reuse the DispIds of the decimal-number
 * interface, so the two can be driven the same way by ID.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("000244F3-0000-0000-C000-000000000046"), InterfaceType(2), TypeLibType(4096)]
    public interface ModelFormatPercentageNumber
    {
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

        [DispId(150)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(150)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// DispId 0xc7b is used by both the getter and the setter. The value crosses as a
        /// VARIANT_BOOL, and the setter's [In] means it is only passed in.
        /// </summary>
        [DispId(0xc7b)]
        bool UseThousandSeparator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0xc7b)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0xc7b)]
            [param: In]
            set;
        }

        /// <summary>
        /// The int is written as given, with no range check in this declaration, under the DispId
        /// 0x92d shared with the other DecimalPlaces properties.
        /// </summary>
        [DispId(0x92d)]
        int DecimalPlaces
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x92d)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0x92d)]
            [param: In]
            set;
        }
    }
}
