/*
 * Declares a COM interface that managed code uses to name a program and its library, attach a
 * system object and run the program through Call. Each accessor is implemented by the runtime's
 * COM interop and reached by its dispatch ID. Strings cross as BSTRs and objects as interface
 * pointers.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;
using System.Runtime.InteropServices;

namespace cwbx
{
    /// <summary>
    /// The runtime binds this declaration to the COM interface by its GUID, and TypeIdentifier lets
    /// other embedded copies with the same identity count as one type.
    /// </summary>
    [Guid("86F9DB1F-15D5-11D2-849C-0004AC94E175")]
    [ComImport()]
    [TypeIdentifier()]
    [DefaultMember("ProgramName")]
    public interface IcwbxProgram
    {
        /// <summary>
        /// Dispatch ID 0 is COM's default member, which agrees with DefaultMember, so late-bound
        /// callers reading the object's value get ProgramName.
        /// </summary>
        [DispId(0)]
        string ProgramName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(2)]
        string LibraryName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1)]
        AS400System system
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// When the argument is omitted, a null interface pointer is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        void Call([In()] [MarshalAs(UnmanagedType.Interface)] ProgramParameters parameters = null);
    }
}
