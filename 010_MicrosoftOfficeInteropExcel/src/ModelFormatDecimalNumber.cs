/*
 * Declares a dispatch-only COM interface with two read-write settings, UseThousandSeparator and
 * DecimalPlaces, plus the Application, Creator and Parent back-links, all invoked through
 * IDispatch by DispId. Each write is its own dispatch call, so setting one property does nothing
 * to the other in this declaration.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("000244F1-0000-0000-C000-000000000046"), InterfaceType(2), TypeLibType(4096)]
    public interface ModelFormatDecimalNumber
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
        /// Under dispatch, the bool crosses as a VARIANT_BOOL. DispId 0xc7b is the same one used in
        /// the percentage and whole-number interfaces.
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
        /// This uses the same DispId 0x92d as the other DecimalPlaces properties, and the int goes
        /// through unchecked.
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
