/*
 * Declares .NET bindings for a COM menu component. Most members are extern and have no body: the
 * runtime carries each call to the COM object, marshalling arguments as the attributes describe.
 * The rest is managed code that turns .NET event subscriptions into COM connection-point advises.
 * Subscribing to Click goes through __PopUp_Event, whose ComEventInterface hands add and remove to
 * __PopUp_EventProvider. On the first subscription the provider finds the component's connection
 * point for __PopUp, then creates and advises one __PopUp_SinkHelper per handler. When the
 * component fires Click on a sink, the sink forwards Index and Key to its stored delegate.
 */
namespace obroRel
{
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using stdole;
    
    
    /// <summary>
    /// A sink receives the component's callbacks by implementing __PopUp. ClassInterfaceType.None
    /// gives it no class interface, so COM sees only the interfaces it implements. FHidden keeps it
    /// out of type library browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __PopUp_SinkHelper : __PopUp
    {
        
        /// <summary>
        /// Holds the handler this sink forwards to. add_Click sets it only after Advise succeeds,
        /// and remove_Click compares it with Equals to find the sink to drop.
        /// </summary>
        public __PopUp_ClickEventHandler m_ClickDelegate;
        
        /// <summary>
        /// Holds the cookie returned by Advise, which Unadvise needs to disconnect exactly this
        /// sink. It stays 0 until add_Click stores the real value.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// The component calls this through __PopUp when Click fires. If no delegate is set yet,
        /// for example when a call arrives between Advise and the assignment in add_Click, the
        /// event is dropped instead of throwing.
        /// </summary>
        public void Click(int Index, string Key)
        {
            if (this.m_ClickDelegate != null)
            {
                this.m_ClickDelegate(Index, Key);
            }
        }
        
        /// <summary>
        /// Only code in this assembly can create a sink. Both fields start empty, and add_Click
        /// fills them in.
        /// </summary>
        internal __PopUp_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ClickDelegate = null;
        }
    }
    
    /// <summary>
    /// Serves one component object. The constructor only stores the container cast; no COM call
    /// happens until the first add_Click. The list of sinks and the connection point are shared
    /// state, guarded by a lock on this. Init sets both, and the last removal or Cleanup clears
    /// both.
    /// </summary>
    internal sealed class __PopUp_EventProvider : __PopUp_Event, IDisposable
    {
        
        /// <summary>
        /// Set by the constructor and read only by Init to look up the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds the advised sinks in subscription order. It is null before Init and again after
        /// teardown, and it is non-null whenever m_ConnectionPoint is non-null.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null here means not initialised: add_Click calls Init when it is null, and Cleanup skips
        /// all its work when it is null.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Runs under the lock, from add_Click only.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            // The connection point is looked up by the IID of the source interface __PopUp, read
            // from its Guid through typeof(...).GUID.
            System.Guid pOut = typeof(__PopUp).GUID;
            // A failing HRESULT surfaces here as an exception. In that case m_ConnectionPoint
            // stays null and no list is created, so the next add_Click tries Init again.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref pOut, out pCP);
            this.m_ConnectionPoint = pCP;
            // A new list is made each time Init runs, so sinks from an earlier, torn-down
            // connection are never carried over.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Subscribes one handler. Each call makes its own sink and its own Advise, so adding the
        /// same delegate twice creates two sinks and the handler runs twice per Click.
        /// </summary>
        public void add_Click(__PopUp_ClickEventHandler handler)
        {
            // Locking on this serialises add_Click, remove_Click and Cleanup, so the list and the
            // connection point never get out of step.
            System.Threading.Monitor.Enter(this);
            try
            {
                // This is true on the first subscription and on the first one after the last
                // handler was removed; both cases rebuild the connection point and the list.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __PopUp_SinkHelper sinkHelper = new __PopUp_SinkHelper();
                int pdwCookie = 0;
                // If Advise throws, the sink never gets the handler and never reaches the list,
                // and the exception leaves after finally releases the lock.
                this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
                // The delegate is assigned only after Advise, so a Click that arrives in between
                // finds m_ClickDelegate null and is ignored.
                sinkHelper.m_dwCookie = pdwCookie;
                sinkHelper.m_ClickDelegate = handler;
                // Only sinks whose Advise succeeded reach the list, so every entry holds a cookie
                // that Unadvise can use later.
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the first sink whose delegate equals handler and stops there, so a handler added
        /// twice needs two removals. Delegate equality compares target and method, so a new
        /// delegate for the same method and object still matches. A handler that was never added
        /// changes nothing.
        /// </summary>
        public void remove_Click(__PopUp_ClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // A null list means nothing is subscribed, either never initialised or already
                // torn down, so removal does nothing.
                if (this.m_aEventSinkHelpers != null)
                {
                    // count is the size before any removal. The loop ends right after its one
                    // removal, so the index shift caused by RemoveAt never affects it.
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            __PopUp_SinkHelper sinkHelper = (__PopUp_SinkHelper)this.m_aEventSinkHelpers[index];
                            if (sinkHelper.m_ClickDelegate != null && sinkHelper.m_ClickDelegate.Equals(handler))
                            {
                                // The sink leaves the list before Unadvise runs. If Unadvise
                                // throws, the sink is already gone from the list while the
                                // connection point stays in place.
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // Compares against the size before removal. With count 3, one sink
                                // is removed, two stay advised and the connection point is kept.
                                // With count 1 the list is now empty, so the provider tears down.
                                if (1 < count)
                                {
                                    break;
                                }
                                // Releasing the connection point and nulling both fields returns
                                // the provider to its state before Init, so a later add_Click
                                // calls Init again.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = index + 1;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The component must implement IConnectionPointContainer; otherwise this cast throws
        /// InvalidCastException when the provider is constructed.
        /// </summary>
        public __PopUp_EventProvider(object component)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)component;
        }
        
        /// <summary>
        /// An explicit implementation of __PopUp_Event.Click, so += and -= through that interface
        /// land in add_Click and remove_Click.
        /// </summary>
        event __PopUp_ClickEventHandler __PopUp_Event.Click
        {
            add
            {
                this.add_Click(value);
            }
            remove
            {
                this.remove_Click(value);
            }
        }
        
        /// <summary>
        /// Unadvises every sink and releases the connection point now, instead of waiting for the
        /// finalizer.
        /// </summary>
        public void Dispose()
        {
            this.Cleanup();
            // After Cleanup the finalizer would have nothing left to release, so it is suppressed.
            System.GC.SuppressFinalize(this);
        }
        
        /// <summary>
        /// Runs only if Dispose was never called, and disconnects any sinks still advised.
        /// </summary>
        ~__PopUp_EventProvider()
        {
            this.Cleanup();
        }
        
        /// <summary>
        /// Unadvises every sink still in the list and releases the connection point. Dispose and
        /// the finalizer call it; before the first add_Click and after the last remove_Click there
        /// is nothing to release.
        /// </summary>
        private void Cleanup()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint != null)
                {
                    // The list cannot be null here, because Init sets both fields together and
                    // every path that clears one also clears the other.
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            __PopUp_SinkHelper sinkHelper = (__PopUp_SinkHelper)this.m_aEventSinkHelpers[index];
                            // Each remaining sink is unadvised by its own cookie, in list order.
                            // If Unadvise throws, the loop ends early, the release below is
                            // skipped, and finally still releases the lock.
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            index = index + 1;
                        }
                        while (index < count);
                    }
                    // Runs after all sinks are disconnected. Once both fields are null, any later
                    // Cleanup call finds m_ConnectionPoint null and does nothing.
                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
    
    /// <summary>
    /// The .NET face of the __PopUp source interface. ComEventInterface hands add and remove of
    /// Click to __PopUp_EventProvider, which wires them to the component's connection point.
    /// </summary>
    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComEventInterface(typeof(__PopUp), typeof(__PopUp_EventProvider))]
    public interface __PopUp_Event
    {
        /// <summary>
        /// Each handler receives the Index and Key that the component passes to the sink's Click.
        /// </summary>
        event __PopUp_ClickEventHandler Click;
    }
    
    /// <summary>
    /// The coclass interface of InitClass: New Init creates an InitClass.
    /// </summary>
    [ComImport()]
    [Guid("239F1E91-69A2-4E2C-ACAA-34A7FE515AF7")]
    [CoClass(typeof(InitClass))]
    public interface Init : _Init
    {
    }
    
    /// <summary>
    /// Because DefaultMember is Init, a late-bound call with no member name goes to Init.
    /// </summary>
    [ComImport()]
    [DefaultMember("Init")]
    [TypeLibType(TypeLibTypeFlags.FAppObject | TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FPreDeclId)]
    [Guid("22894B1D-83A5-42FE-8918-BB1423243AB0")]
    [ClassInterface(ClassInterfaceType.None)]
    public class InitClass : _Init, Init
    {
        
        /// <summary>
        /// Init carries DispId 0 and takes sInit marshalled as a BSTR. The runtime supplies the
        /// body by calling the COM object.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Init([In()] [MarshalAs(UnmanagedType.BStr)] string sInit);
    }
    
    /// <summary>
    /// Its single method, Init, carries DispId 0, which makes it the default member.
    /// </summary>
    [ComImport()]
    [DefaultMember("Init")]
    [Guid("55D7FDE3-C533-4E49-BE10-B2C729C72684")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface Init___v0
    {
        /// <summary>
        /// Takes a BSTR string and returns a bool, carried to the COM object by the runtime.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Init([In()] [MarshalAs(UnmanagedType.BStr)] string sInit);
        
        /// <summary>
        /// Version is read-only, since only a getter is declared, and it returns a BSTR that
        /// arrives as a .NET string.
        /// </summary>
        [DispId(1745027072)]
        string Version
        {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
    }
    
    /// <summary>
    /// The coclass interface of PopUpClass: New PopUp creates a PopUpClass. It declares nothing of
    /// its own; its members are those of PopUp___v1, the fullest interface, whose GUID it carries,
    /// and the Click event of __PopUp_Event.
    /// </summary>
    [ComImport()]
    [Guid("CA94419E-B674-435E-A44D-63598DD83A08")]
    [CoClass(typeof(PopUpClass))]
    public interface PopUp : PopUp___v1, __PopUp_Event
    {
    }
    
    /// <summary>
    /// The creatable coclass behind New PopUp. ComSourceInterfaces names obroRel.__PopUp as its
    /// only source interface; the name list is ended by the null characters. Its members carry the
    /// same DispIds as the matching members of PopUp___v0, so calls through either type reach the
    /// same dispatch member.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("52B055A7-4E2D-4FDC-AAD3-990190C0F88F")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("obroRel.__PopUp\0\0")]
    public class PopUpClass : _PopUp, PopUp, __PopUp_Event
    {
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [DispId(1610809383)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Clear();
        
        /// <summary>
        /// sKey, sParentKey and oIcon are optional, and bEnabled defaults to true, bChecked to
        /// false. oIcon travels as a VARIANT in both directions, so anything the component writes
        /// back lands in the caller's variable.
        /// </summary>
        [DispId(1610809384)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddItem([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] string sKey, [In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] string sParentKey, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object oIcon, [In()] bool bEnabled= true, [In()] bool bChecked= false);
        
        /// <summary>
        /// Both coordinates default to -1 when omitted. How -1 is handled and what the int result
        /// means are up to the component.
        /// </summary>
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Show([In()] int x= -1, [In()] int y= -1);
        
        /// <summary>
        /// get_ItemEnabled and set_ItemEnabled share one DispId: they are the two sides of one
        /// property keyed by vKey. C# has no named parameterised properties, so the pair appears as
        /// SpecialName methods rather than a property.
        /// </summary>
        [DispId(1745027094)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ItemEnabled([In()] [MarshalAs(UnmanagedType.BStr)] string vKey);
        
        /// <summary>
        /// vKey selects the item and p1 carries the new value.
        /// </summary>
        [DispId(1745027094)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ItemEnabled([In()] [MarshalAs(UnmanagedType.BStr)] string vKey, [In()] bool p1);
        
        /// <summary>
        /// Has only a getter. It maps the int nID to a key string, returned as a BSTR.
        /// </summary>
        [DispId(1745027093)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_KeyFromID([In()] int nID);
        
        /// <summary>
        /// FHidden hides Init from type library browsers. It can still be called.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1610809386)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Init([In()] [MarshalAs(UnmanagedType.BStr)] string sInit);
        
        /// <summary>
        /// The properties below come from PopUp___v1, which PopUp derives from. Their DispIds
        /// equal the ones there.
        /// </summary>
        [DispId(1745027108)]
        public virtual extern StdFont MenuFont
        {
            // StdFont travels as a COM interface pointer, both when read and when set.
            [DispId(1745027108)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(1745027108)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The colours are OLE_COLOR values carried as uint. ComAliasName records the type-library
        /// alias, so tools can show OLE_COLOR instead of a bare uint.
        /// </summary>
        [DispId(1745027107)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint BackColor
        {
            [DispId(1745027107)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027107)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027106)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint BackColorChecked
        {
            [DispId(1745027106)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027106)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027105)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint BackColorHover
        {
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027104)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint BorderColor
        {
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027103)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint CheckMarkColorFrom
        {
            [DispId(1745027103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027102)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint CheckMarkColorTo
        {
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027101)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint ForeColor
        {
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027100)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint ForeColorHover
        {
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Typed as obroRelMenuStyle in both directions.
        /// </summary>
        [DispId(1745027099)]
        public virtual extern obroRelMenuStyle Style
        {
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(1745027098)]
        [ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint MaskColor
        {
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027097)]
        public virtual extern bool UseMaskColor
        {
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Marshalled as IDispatch, so any value set here must be reachable through IDispatch; a
        /// managed object is handed to COM through a callable wrapper.
        /// </summary>
        [DispId(1745027096)]
        public virtual extern object ImageList
        {
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// IndexerName makes this indexer appear in metadata as ItemChecked(vKey), while C# code
        /// writes it as popup[key]. It is keyed by the same vKey string as ItemEnabled.
        /// </summary>
        [DispId(1745027095)]
        [IndexerName("ItemChecked")]
        public virtual extern bool this[[In()] [MarshalAs(UnmanagedType.BStr)] string vKey]
        {
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// hwnd is write-only: only a setter is declared.
        /// </summary>
        [DispId(1745027115)]
        public virtual extern int hwnd
        {
            [DispId(1745027115)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// An extern event on an imported class: the runtime implements += and -= through
        /// __PopUp_Event's ComEventInterface, which uses __PopUp_EventProvider.
        /// </summary>
        public virtual extern event __PopUp_ClickEventHandler Click;
    }
    
    /// <summary>
    /// This interface has no InterfaceType attribute, so it is dual by default, and its member
    /// order defines the vtable slots. Reordering or inserting members here would send early-bound
    /// calls to the wrong slot.
    /// </summary>
    [ComImport()]
    [Guid("8C632581-65B0-46BB-BC13-56782AE1767B")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface PopUp___v0
    {
        
        [DispId(1745027108)]
        StdFont MenuFont
        {
            [DispId(1745027108)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(1745027108)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.Interface)]
            [param: In()]
            set;
        }
        
        [DispId(1745027107)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [DispId(1745027107)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027107)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027106)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColorChecked
        {
            [DispId(1745027106)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027106)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027105)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColorHover
        {
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027104)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor
        {
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027103)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint CheckMarkColorFrom
        {
            [DispId(1745027103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027102)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint CheckMarkColorTo
        {
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027101)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor
        {
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027100)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColorHover
        {
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027099)]
        obroRelMenuStyle Style
        {
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Clear, AddItem and Show come after Style here, so their vtable slots follow that
        /// position whatever their DispIds are. The order of members in PopUpClass does not change
        /// these slots.
        /// </summary>
        [DispId(1610809383)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear();
        
        /// <summary>
        /// Takes the same parameters and defaults as PopUpClass.AddItem; oIcon is again a VARIANT
        /// passed both in and out.
        /// </summary>
        [DispId(1610809384)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AddItem([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] string sKey, [In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] string sParentKey, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object oIcon, [In()] bool bEnabled= true, [In()] bool bChecked= false);
        
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int Show([In()] int x= -1, [In()] int y= -1);
        
        [DispId(1745027098)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint MaskColor
        {
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027097)]
        bool UseMaskColor
        {
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(1745027096)]
        object ImageList
        {
            [DispId(1745027096)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The DispId matches the ItemChecked indexer of PopUpClass, and the IndexerName again
        /// keeps ItemChecked as the name outside C#.
        /// </summary>
        [IndexerName("ItemChecked")]
        [DispId(1745027095)]
        bool this[[In()] [MarshalAs(UnmanagedType.BStr)] string vKey]
        {
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(1745027094)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ItemEnabled([In()] [MarshalAs(UnmanagedType.BStr)] string vKey);
        
        [DispId(1745027094)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemEnabled([In()] [MarshalAs(UnmanagedType.BStr)] string vKey, [In()] bool p1);
        
        [DispId(1745027093)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_KeyFromID([In()] int nID);
        
        /// <summary>
        /// Init is hidden here as in PopUpClass, with the same DispId, so it is absent from
        /// browsers but still callable through this interface.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1610809386)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Init([In()] [MarshalAs(UnmanagedType.BStr)] string sInit);
        
        /// <summary>
        /// hwnd sits last and has only a setter, as in PopUpClass.
        /// </summary>
        [DispId(1745027115)]
        int hwnd
        {
            [DispId(1745027115)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
    }
}
