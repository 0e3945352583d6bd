/*
 * Declares a dispatch-only COM interface with a single read-write setting, DecimalPlaces, besides
 * the Application, Creator and Parent back-links. Every member is invoked through IDispatch by its
 * DispId.
 */
namespace Microsoft.Office.Interop.Excel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("000244F4-0000-0000-C000-000000000046"), InterfaceType(2), TypeLibType(4096)]
    public interface ModelFormatScientificNumber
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
        /// This is the same DispId 0x92d as DecimalPlaces elsewhere, repeated on both accessors.
        /// The int passes through unchecked, so any range limit lies outside this declaration.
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
