/*
 * Declares the .NET view of a COM popup menu component, so managed code can call it and receive
 * its events. A caller sets appearance properties, empties the menu with Clear, builds it with
 * AddItem, and calls Show. Items are named by string keys, and sParentKey places an item under
 * another keyed item. Per-key state is read and written through ItemChecked and ItemEnabled. Click
 * notifications come back through the __PopUp dispatch interface, whose signature the
 * __PopUp_ClickEventHandler delegate mirrors.
 */
namespace obroRel
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// Every member has no body: InternalCall with the Runtime code type makes the runtime forward
    /// each call to the COM object. The DispIds must stay exactly as they are, because late-bound
    /// callers find members by these numbers and not by name.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("CA94419E-B674-435E-A44D-63598DD83A08")]
    public interface PopUp___v1
    {
        /// <summary>
        /// The font crosses the boundary as a COM interface pointer to a stdole StdFont, not as a
        /// managed font.
        /// </summary>
        [DispId(0x68030024)]
        StdFont MenuFont { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }

        /// <summary>
        /// Colours travel as raw 32-bit OLE_COLOR values typed as uint, so .NET performs no colour
        /// conversion. Callers must build the COM value themselves, with red in the low byte.
        /// </summary>
        [DispId(0x68030023), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030023)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030023)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        /// <summary>
        /// Colour used for items in the checked state; like the other colours it is an independent
        /// get/set pair.
        /// </summary>
        [DispId(0x68030022), ComAliasName("stdole.OLE_COLOR")]
        uint BackColorChecked { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030022)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030022)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [ComAliasName("stdole.OLE_COLOR"), DispId(0x68030021)]
        uint BackColorHover { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030021)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030021)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x68030020), ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030020)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030020)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        /// <summary>
        /// CheckMarkColorFrom and CheckMarkColorTo form a From/To pair that is set separately, so
        /// changing one leaves the other as it was.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR"), DispId(0x6803001F)]
        uint CheckMarkColorFrom { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001F)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001F)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x6803001E), ComAliasName("stdole.OLE_COLOR")]
        uint CheckMarkColorTo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001E)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001E)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x6803001D), ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001D)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001D)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x6803001C), ComAliasName("stdole.OLE_COLOR")]
        uint ForeColorHover { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001C)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001C)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        /// <summary>
        /// .NET does not range-check enum values, so a cast integer outside obroRelMenuStyle
        /// reaches the component unchanged.
        /// </summary>
        [DispId(0x6803001B)]
        obroRelMenuStyle Style { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001B)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001B)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030027)]
        void Clear();
        /// <summary>
        /// sKey and sParentKey are optional BSTRs. oIcon is a by-reference object marshalled as a
        /// VARIANT (UnmanagedType.Struct), so the component can read it and write it back. If
        /// omitted, bEnabled is true and bChecked is false, so a plain AddItem("Text") adds an
        /// enabled, unchecked item.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030028)]
        void AddItem([In, MarshalAs(UnmanagedType.BStr)] string sText, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sKey, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sParentKey, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object oIcon, [In] bool bEnabled = true, [In] bool bChecked = false);
        /// <summary>
        /// Omitting both arguments sends x = -1 and y = -1. Show returns an int to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030029)]
        int Show([In] int x = -1, [In] int y = -1);

        /// <summary>
        /// MaskColor and UseMaskColor are separate properties. Setting the colour alone does not
        /// change the UseMaskColor flag.
        /// </summary>
        [DispId(0x6803001A), ComAliasName("stdole.OLE_COLOR")]
        uint MaskColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001A)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001A)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x68030019)]
        bool UseMaskColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030019)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030019)] [param: In] set; }

        /// <summary>
        /// The image list is passed as an IDispatch pointer typed as object, so no compile-time
        /// type is enforced.
        /// </summary>
        [DispId(0x68030018)]
        object ImageList { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030018)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030018)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }

        /// <summary>
        /// IndexerName makes this C# indexer appear as ItemChecked. For example, popup["key"] =
        /// true sets the checked state of the item with that key.
        /// </summary>
        [IndexerName("ItemChecked"), DispId(0x68030017)]
        bool this[[In, MarshalAs(UnmanagedType.BStr)] string vKey] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030017)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030017)] [param: In] set; }

        /// <summary>
        /// C# allows only one indexer, so the parameterized ItemEnabled property is declared as
        /// explicit accessor methods. Both accessors share DispId 0x68030016, and SpecialName marks
        /// them as accessors.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030016), SpecialName]
        bool get_ItemEnabled([In, MarshalAs(UnmanagedType.BStr)] string vKey);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030016), SpecialName]
        void set_ItemEnabled([In, MarshalAs(UnmanagedType.BStr)] string vKey, [In] bool p1);
        /// <summary>
        /// Converts an integer nID into the item key string, returned as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030015), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_KeyFromID([In] int nID);
        /// <summary>
        /// This method is hidden in the type library; it is also the default member of _Init.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002A), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        bool Init([In, MarshalAs(UnmanagedType.BStr)] string sInit);

        /// <summary>
        /// hwnd has only a setter, so managed code can hand the component a window handle but can
        /// never read it back.
        /// </summary>
        [DispId(0x6803002B)]
        int hwnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803002B)] [param: In] set; }
    }

    /// <summary>
    /// DefaultMember("Init"), together with DispId 0 on Init, makes Init the default member.
    /// Late-bound code that invokes the object without naming a member therefore reaches Init.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), ComImport, Guid("239F1E91-69A2-4E2C-ACAA-34A7FE515AF7"), DefaultMember("Init")]
    public interface _Init
    {
        /// <summary>
        /// DispId 0 is the dispatch identifier that COM treats as the default member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
        bool Init([In, MarshalAs(UnmanagedType.BStr)] string sInit);
    }

    /// <summary>
    /// Repeats the methods of PopUp___v1 with identical DispIds, so a dispatch call by number has
    /// the same meaning through either interface.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("0A8DCB2A-6070-48C6-B813-0E04A8AF7075"), ComImport]
    public interface _PopUp
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030027)]
        void Clear();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030028)]
        void AddItem([In, MarshalAs(UnmanagedType.BStr)] string sText, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sKey, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sParentKey, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object oIcon, [In] bool bEnabled = true, [In] bool bChecked = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030029)]
        int Show([In] int x = -1, [In] int y = -1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030016), SpecialName]
        bool get_ItemEnabled([In, MarshalAs(UnmanagedType.BStr)] string vKey);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030016), SpecialName]
        void set_ItemEnabled([In, MarshalAs(UnmanagedType.BStr)] string vKey, [In] bool p1);
        [DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_KeyFromID([In] int nID);
        /// <summary>
        /// Unlike _Init.Init, this Init keeps DispId 0x6003002A, the same number it has in
        /// PopUp___v1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002A), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        bool Init([In, MarshalAs(UnmanagedType.BStr)] string sInit);
    }

    /// <summary>
    /// Marked not COM-visible because it exists only on the .NET side. Its parameters match
    /// __PopUp.Click, so a handler receives the same Index and Key.
    /// </summary>
    [ComVisible(false)]
    public delegate void __PopUp_ClickEventHandler([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Key);

    /// <summary>
    /// InterfaceIsIDispatch means notifications arrive through IDispatch::Invoke, matched by
    /// DispId. A sink must therefore keep Click at DispId 1.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("569702E6-40CB-4B81-AEA0-3953AE441054"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __PopUp
    {
        /// <summary>
        /// PreserveSig keeps the call signature exactly as declared, with no HRESULT-to-exception
        /// translation.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        void Click([In] int Index, [In, MarshalAs(UnmanagedType.BStr)] string Key);
    }

    /// <summary>
    /// The numeric values form part of the contract, because the Style property transmits them as
    /// plain integers.
    /// </summary>
    [Guid("DBBC6517-518F-424E-A839-76EA56C6AE19")]
    public enum obroRelMenuStyle
    {
        /// <summary>
        /// popNormal3D has the implicit value 0, and each following member adds one, so
        /// popVistaStyle is 5.
        /// </summary>
        popNormal3D,
        popFlat,
        popXPStyle,
        popOfficeStyle,
        popOffice2003Style,
        popVistaStyle,
        /// <summary>
        /// popUserDefinied is pinned at 99, leaving 6 to 98 unnamed. A new member added above it
        /// continues from 6.
        /// </summary>
        popUserDefinied = 99
    }
}
