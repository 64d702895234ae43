/*
 * Hosts an ActiveX video control inside a Windows Forms control so that .NET code can place it on
 * a form and drive it. AxMSVidCtl keeps the control's COM interface in ocx, which AttachInterfaces
 * fills once the host has created the control. Apart from BackColor and Enabled, each public
 * property and method that reaches the control first checks ocx and throws
 * InvalidActiveXStateException while it is null. Events run the other way: CreateSink connects an
 * AxMSVidCtlEventMulticaster to the control's event interface. Each COM callback is packed into
 * one of the small argument classes and handed to a Raise method on AxMSVidCtl, which invokes the
 * handlers held in the matching private delegate field. For Error, KeyUp, KeyDown and KeyPress,
 * values that handlers write into the argument object are copied back into the COM call's ref
 * parameters.
 */
namespace AxMSVidCtlLib
{
    using System;
    using System.Runtime.InteropServices;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;

    /// <summary>
    /// The attributes make the control visible on the design surface and name the COM class it
    /// hosts. The identifier in ClsidAttribute and the string handed to the base constructor are
    /// the same here.
    /// </summary>
    [DefaultProperty("Item")]
    [DesignTimeVisible(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{b0edf163-910a-11d2-b632-00c04f79498e}")]
    public class AxMSVidCtl : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// The hosted control's COM interface. It stays null until AttachInterfaces succeeds, so
        /// the null checks throughout the class turn calls made before that point, or after a
        /// failed cast, into InvalidActiveXStateException.
        /// </summary>
        private MSVidCtlLib.IMSVidCtl ocx = null;
        /// <summary>
        /// Receives the control's event calls and relays them to the Raise methods below;
        /// CreateSink creates it with this instance as its parent.
        /// </summary>
        private AxMSVidCtlLib.AxMSVidCtlEventMulticaster eventMulticaster = null;
        /// <summary>
        /// Handle of the event connection made in CreateSink, used by DetachSink to disconnect. It
        /// is null if the connection was never made, and DetachSink's catch absorbs the resulting
        /// exception.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
        /// <summary>
        /// Backing delegates for the custom events declared below. The add and remove accessors
        /// combine handlers into these fields and the Raise methods invoke them, so a field is null
        /// whenever no handler is attached.
        /// </summary>
        private _IMSVidCtlEvents_StateChangeEventHandler stateChangeHandler;
        private _IMSVidCtlEvents_ErrorEventHandler errorHandler;
        private _IMSVidCtlEvents_MouseUpEventHandler mouseUpHandler;
        private _IMSVidCtlEvents_MouseMoveEventHandler mouseMoveHandler;
        private _IMSVidCtlEvents_MouseDownEventHandler mouseDownHandler;
        private _IMSVidCtlEvents_KeyUpEventHandler keyUpHandler;
        private _IMSVidCtlEvents_KeyPressEventHandler keyPressHandler;
        private _IMSVidCtlEvents_KeyDownEventHandler keyDownHandler;
        private EventHandler dblClickHandler;
        private EventHandler clickHandler;
        /// <summary>
        /// The string passed to AxHost identifies the COM class to create. Nothing else happens
        /// here, so ocx is not set yet and the forwarding members throw until the host has created
        /// the control.
        /// </summary>
        public AxMSVidCtl() : 
                base("b0edf163-910a-11d2-b632-00c04f79498e")
        {
        }

        /// <summary>
        /// Forwarded straight to the control with no local copy. The Hidden serialization setting
        /// keeps the designer from writing the value into form code, so it must be set at run time
        /// once ocx exists.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(-500)]
        public virtual bool AutoSize
        {
            get
            {
                // The exception names the property and whether a get or a set failed, which tells
                // the caller which access came too early.
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoSize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoSize = value;
            }
        }

        /// <summary>
        /// Unlike most properties here, this one overrides the Control member and never throws. The
        /// getter asks the COM control only when ocx is set and PropsValid() returns true;
        /// otherwise it returns the value the base class holds.
        /// </summary>
        [System.ComponentModel.Browsable(true)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.UInt32")]
        [DispId(-501)]
        public override System.Drawing.Color BackColor
        {
            get
            {
                if (((this.ocx != null) && this.PropsValid()))
                {
                    // The control stores colours as OLE numbers laid out as 0x00BBGGRR. For
                    // example, the value 0x00563412 comes back as a Color with R=0x12, G=0x34 and
                    // B=0x56.
                    return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.BackColor);
                }
                return base.BackColor;
            }
            set
            {
                // Writing the base first means the host keeps the colour even while no control
                // exists. The value is forwarded only if ocx is already set.
                base.BackColor = value;
                if ((this.ocx != null))
                {
                    // The conversion carries only red, green and blue for a plain RGB colour, so
                    // any alpha in value does not reach the control.
                    this.ocx.BackColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
                }
            }
        }

        /// <summary>
        /// Follows the same pattern as BackColor: it reads the base value while there is no control
        /// or PropsValid() is false, and the setter updates the base before forwarding.
        /// </summary>
        [System.ComponentModel.Browsable(true)]
        [DispId(-514)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public override bool Enabled
        {
            get
            {
                if (((this.ocx != null) && this.PropsValid()))
                {
                    return this.ocx.Enabled;
                }
                return base.Enabled;
            }
            set
            {
                base.Enabled = value;
                if ((this.ocx != null))
                {
                    this.ocx.Enabled = value;
                }
            }
        }

        /// <summary>
        /// Declared virtual rather than override, so it hides Control.TabStop. Code that holds the
        /// object as a Control reaches the base property, not this forwarding one.
        /// </summary>
        [System.ComponentModel.Browsable(true)]
        [DispId(-516)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool TabStop
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TabStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TabStop;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TabStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TabStop = value;
            }
        }

        /// <summary>
        /// Read-only; it returns whatever window handle the COM control reports. Browsable(false)
        /// keeps it out of the property grid.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(-515)]
        [ComAliasName("System.IntPtr")]
        [System.ComponentModel.Browsable(false)]
        public virtual System.IntPtr Window
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Window", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Window;
            }
        }

        /// <summary>
        /// The DisplaySizeList value passes through in both directions without any range check
        /// here; the control receives it exactly as given.
        /// </summary>
        [DispId(18)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual MSVidCtlLib.DisplaySizeList DisplaySize
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplaySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplaySize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplaySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplaySize = value;
            }
        }

        [DispId(19)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool MaintainAspectRatio
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaintainAspectRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MaintainAspectRatio;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaintainAspectRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MaintainAspectRatio = value;
            }
        }

        /// <summary>
        /// Unlike BackColor, there is no base fallback: both directions throw while ocx is null.
        /// Values are converted between Color and the OLE colour number on every access, and alpha
        /// is not carried.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.UInt32")]
        [DispId(20)]
        public virtual System.Drawing.Color ColorKey
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.ColorKey);
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ColorKey = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }

        /// <summary>
        /// IndexerName exposes this indexer to other .NET languages as a property called
        /// InputsAvailable. In C# it is read as control[category], and the category string goes to
        /// the control unparsed; get__InputsAvailable takes the same category as a Guid.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("InputsAvailable")]
        [DispId(0)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidInputDevices this[string categoryGuid]
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InputsAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.get_InputsAvailable(categoryGuid);
            }
        }

        /// <summary>
        /// None of these collection properties caches anything. Each read makes a fresh COM call
        /// and returns the library object the control hands back.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(4)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidVideoRendererDevices VideoRenderersAvailable
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoRenderersAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VideoRenderersAvailable;
            }
        }

        [DispId(5)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidAudioRendererDevices AudioRenderersAvailable
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AudioRenderersAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AudioRenderersAvailable;
            }
        }

        [DispId(6)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidFeatures FeaturesAvailable
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FeaturesAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FeaturesAvailable;
            }
        }

        /// <summary>
        /// Both directions go straight to the control. Nothing is cached, so a read returns what
        /// the control reports at that moment, not necessarily the object last assigned.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(7)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidInputDevice InputActive
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InputActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.InputActive;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InputActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.InputActive = value;
            }
        }

        /// <summary>
        /// Setting this replaces the control's active output collection with the object given; no
        /// checking is done in the wrapper.
        /// </summary>
        [DispId(8)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidOutputDevices OutputsActive
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OutputsActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OutputsActive;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OutputsActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OutputsActive = value;
            }
        }

        [DispId(9)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.IMSVidVideoRenderer VideoRendererActive
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoRendererActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VideoRendererActive;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoRendererActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VideoRendererActive = value;
            }
        }

        [DispId(10)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual MSVidCtlLib.MSVidAudioRenderer AudioRendererActive
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AudioRendererActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AudioRendererActive;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AudioRendererActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AudioRendererActive = value;
            }
        }

        [System.ComponentModel.Browsable(false)]
        [DispId(11)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual MSVidCtlLib.MSVidFeatures FeaturesActive
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FeaturesActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FeaturesActive;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FeaturesActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FeaturesActive = value;
            }
        }

        /// <summary>
        /// Exposes the control's State under the name CtlState. It is read-only here and returns
        /// the same MSVidCtlStateList enumeration that StateChange reports as prevState and
        /// currState.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(22)]
        public virtual MSVidCtlLib.MSVidCtlStateList CtlState
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlState", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.State;
            }
        }

        /// <summary>
        /// Write-only: with no getter, the object handed in cannot be read back through this
        /// wrapper. It reaches the control as an untyped object.
        /// </summary>
        [DispId(28)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(false)]
        public virtual object ServiceProvider
        {
            set
            {
                if ((this.ocx == null))
                {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ServiceProvider", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ServiceProvider = value;
            }
        }

        /// <summary>
        /// The accessors are marked Synchronized, so on these instance methods they lock the
        /// AxMSVidCtl itself and concurrent subscriptions cannot lose a handler. Raising reads the
        /// field without that lock.
        /// </summary>
        public event _IMSVidCtlEvents_StateChangeEventHandler StateChange
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.stateChangeHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.stateChangeHandler -= value;
            }
        }

        public event _IMSVidCtlEvents_ErrorEventHandler Error
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.errorHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.errorHandler -= value;
            }
        }

        /// <summary>
        /// The Event suffix keeps it apart from Control.MouseUp. These COM notifications reach only
        /// this event's handlers, which get the control's raw button, shift, x and y values rather
        /// than MouseEventArgs.
        /// </summary>
        public event _IMSVidCtlEvents_MouseUpEventHandler MouseUpEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.mouseUpHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.mouseUpHandler -= value;
            }
        }

        public event _IMSVidCtlEvents_MouseMoveEventHandler MouseMoveEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.mouseMoveHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.mouseMoveHandler -= value;
            }
        }

        public event _IMSVidCtlEvents_MouseDownEventHandler MouseDownEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.mouseDownHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.mouseDownHandler -= value;
            }
        }

        /// <summary>
        /// The key events likewise stay separate from Control.KeyUp, KeyPress and KeyDown. A
        /// handler that changes e.keyCode here changes the value the control receives back.
        /// </summary>
        public event _IMSVidCtlEvents_KeyUpEventHandler KeyUpEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.keyUpHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.keyUpHandler -= value;
            }
        }

        public event _IMSVidCtlEvents_KeyPressEventHandler KeyPressEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.keyPressHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.keyPressHandler -= value;
            }
        }

        public event _IMSVidCtlEvents_KeyDownEventHandler KeyDownEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.keyDownHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.keyDownHandler -= value;
            }
        }

        /// <summary>
        /// This name does not clash with Control's DoubleClick event. Handlers receive a new, empty
        /// EventArgs with the wrapper as sender.
        /// </summary>
        public event EventHandler DblClick
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.dblClickHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.dblClickHandler -= value;
            }
        }

        /// <summary>
        /// Kept separate from Control.Click; only the multicaster's Click callback raises it.
        /// </summary>
        public event EventHandler ClickEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                this.clickHandler += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                this.clickHandler -= value;
            }
        }

        /// <summary>
        /// v is passed by reference, so anything the control writes into it comes back to the
        /// caller. Any exception from the COM call propagates unchanged, because the wrapper adds
        /// only the null check.
        /// </summary>
        public virtual void ViewNext(ref object v)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ViewNext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ViewNext(ref v);
        }

        public virtual void DisableAudio()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisableAudio", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DisableAudio();
        }

        public virtual void DisableVideo()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisableVideo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DisableVideo();
        }

        /// <summary>
        /// Stop, Run, Pause, Build and Decompose below are plain forwards. Their effects and any
        /// ordering the control demands come from the control itself; failures propagate to the
        /// caller.
        /// </summary>
        public virtual void Decompose()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Decompose", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Decompose();
        }

        public virtual void Stop()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Stop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Stop();
        }

        public virtual void Run()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Run", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Run();
        }

        public virtual void Pause()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Pause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Pause();
        }

        public virtual void Build()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Build", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Build();
        }

        /// <summary>
        /// Works like ViewNext: the argument goes by reference and may be changed by the control
        /// before returning.
        /// </summary>
        public virtual void View(ref object v)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("View", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.View(ref v);
        }

        /// <summary>
        /// Takes the category as a Guid by reference, so a change the control makes to it is
        /// visible to the caller. get_OutputsAvailable below takes the same category as a string.
        /// </summary>
        public virtual MSVidCtlLib.MSVidOutputDevices get__OutputsAvailable(ref System.Guid categoryGuid)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get__OutputsAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get__OutputsAvailable(ref categoryGuid);
        }

        public virtual MSVidCtlLib.MSVidInputDevices get__InputsAvailable(ref System.Guid categoryGuid)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get__InputsAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get__InputsAvailable(ref categoryGuid);
        }

        public virtual MSVidCtlLib.MSVidOutputDevices get_OutputsAvailable(string categoryGuid)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_OutputsAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.get_OutputsAvailable(categoryGuid);
        }

        /// <summary>
        /// Calls the COM control's own Refresh. Control.Refresh on the host is a different method,
        /// and this one does not touch it.
        /// </summary>
        public virtual void CtlRefresh()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlRefresh", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Refresh();
        }

        /// <summary>
        /// AxHost calls this to connect events. It creates the multicaster with this wrapper as
        /// parent and advises it on ocx for _IMSVidCtlEvents. Because it reads this.ocx, it relies
        /// on AttachInterfaces having already set it. Any exception is discarded, which leaves the
        /// wrapper working but none of its events firing.
        /// </summary>
        protected override void CreateSink()
        {
            try {
                eventMulticaster = new AxMSVidCtlLib.AxMSVidCtlEventMulticaster(this);
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(MSVidCtlLib._IMSVidCtlEvents));
            }
            catch (System.Exception) {
            }
        }

        /// <summary>
        /// Breaks the event connection made in CreateSink. Exceptions are discarded, including the
        /// one raised when cookie is null because no connection was made.
        /// </summary>
        protected override void DetachSink()
        {
            try {
                cookie.Disconnect();
            }
            catch (System.Exception) {
            }
        }

        /// <summary>
        /// Casts the object AxHost created to IMSVidCtl. If the cast or GetOcx fails, the exception
        /// is swallowed and ocx stays null, so later calls to the checked members throw
        /// InvalidActiveXStateException instead.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try {
                this.ocx = ((MSVidCtlLib.IMSVidCtl)(this.GetOcx()));
            }
            catch (System.Exception) {
            }
        }

        /// <summary>
        /// The multicaster calls these Raise methods. The null check means an event with no
        /// subscribers does nothing, and handlers run synchronously on the calling thread.
        /// </summary>
        internal void RaiseOnStateChange(object sender, AxMSVidCtlLib._IMSVidCtlEvents_StateChangeEvent e)
        {
            if ((this.stateChangeHandler != null)) {
                this.stateChangeHandler(sender, e);
            }
        }

        /// <summary>
        /// Handlers may change e.description and e.cancelDisplay; the multicaster reads both back
        /// after this returns.
        /// </summary>
        internal void RaiseOnError(object sender, AxMSVidCtlLib._IMSVidCtlEvents_ErrorEvent e)
        {
            if ((this.errorHandler != null)) {
                this.errorHandler(sender, e);
            }
        }

        internal void RaiseOnMouseUpEvent(object sender, AxMSVidCtlLib._IMSVidCtlEvents_MouseUpEvent e)
        {
            if ((this.mouseUpHandler != null)) {
                this.mouseUpHandler(sender, e);
            }
        }

        internal void RaiseOnMouseMoveEvent(object sender, AxMSVidCtlLib._IMSVidCtlEvents_MouseMoveEvent e)
        {
            if ((this.mouseMoveHandler != null)) {
                this.mouseMoveHandler(sender, e);
            }
        }

        internal void RaiseOnMouseDownEvent(object sender, AxMSVidCtlLib._IMSVidCtlEvents_MouseDownEvent e)
        {
            if ((this.mouseDownHandler != null)) {
                this.mouseDownHandler(sender, e);
            }
        }

        /// <summary>
        /// Handlers may change e.keyCode, which the multicaster returns to the control; the same
        /// holds for keyAscii in RaiseOnKeyPressEvent and keyCode in RaiseOnKeyDownEvent.
        /// </summary>
        internal void RaiseOnKeyUpEvent(object sender, AxMSVidCtlLib._IMSVidCtlEvents_KeyUpEvent e)
        {
            if ((this.keyUpHandler != null)) {
                this.keyUpHandler(sender, e);
            }
        }

        internal void RaiseOnKeyPressEvent(object sender, AxMSVidCtlLib._IMSVidCtlEvents_KeyPressEvent e)
        {
            if ((this.keyPressHandler != null)) {
                this.keyPressHandler(sender, e);
            }
        }

        internal void RaiseOnKeyDownEvent(object sender, AxMSVidCtlLib._IMSVidCtlEvents_KeyDownEvent e)
        {
            if ((this.keyDownHandler != null)) {
                this.keyDownHandler(sender, e);
            }
        }

        /// <summary>
        /// Both click forms pass the wrapper as sender and the EventArgs the multicaster created.
        /// </summary>
        internal void RaiseOnDblClick(object sender, System.EventArgs e)
        {
            if ((this.dblClickHandler != null)) {
                this.dblClickHandler(sender, e);
            }
        }

        internal void RaiseOnClickEvent(object sender, System.EventArgs e)
        {
            if ((this.clickHandler != null)) {
                this.clickHandler(sender, e);
            }
        }
    }

    ///<summary>_IMSVidCtlEvents_StateChangeEvent</summary>
    public class _IMSVidCtlEvents_StateChangeEvent
    {
        ///<summary>prevState</summary>
        public MSVidCtlLib.MSVidCtlStateList prevState;

        ///<summary>currState</summary>
        public MSVidCtlLib.MSVidCtlStateList currState;

        /// <summary>
        /// Copies both states. The multicaster never reads these fields back, so a handler that
        /// changes them has no effect on the control.
        /// </summary>
        public _IMSVidCtlEvents_StateChangeEvent(MSVidCtlLib.MSVidCtlStateList prevState, MSVidCtlLib.MSVidCtlStateList currState)
        {
            this.prevState=prevState;
            this.currState=currState;
        }
    }

    ///<summary>_IMSVidCtlEvents_ErrorEvent</summary>
    public class _IMSVidCtlEvents_ErrorEvent
    {
        ///<summary>number</summary>
        public short number;

        ///<summary>description</summary>
        public string description;

        ///<summary>scode</summary>
        public int scode;

        ///<summary>source</summary>
        public string source;

        ///<summary>helpFile</summary>
        public string helpFile;

        ///<summary>helpContext</summary>
        public int helpContext;

        ///<summary>cancelDisplay</summary>
        public sbyte cancelDisplay;

        /// <summary>
        /// Starts with the values of the COM call. Afterwards only description and cancelDisplay
        /// are copied back, so edits to number, scode, source, helpFile or helpContext are dropped.
        /// </summary>
        public _IMSVidCtlEvents_ErrorEvent(System.Int16 number, string description, int scode, string source, string helpFile, int helpContext, System.SByte cancelDisplay)
        {
            this.number=number;
            this.description=description;
            this.scode=scode;
            this.source=source;
            this.helpFile=helpFile;
            this.helpContext=helpContext;
            this.cancelDisplay=cancelDisplay;
        }
    }

    ///<summary>_IMSVidCtlEvents_MouseUpEvent</summary>
    public class _IMSVidCtlEvents_MouseUpEvent
    {
        ///<summary>button</summary>
        public short button;

        ///<summary>shift</summary>
        public short shift;

        ///<summary>x</summary>
        public int x;

        ///<summary>y</summary>
        public int y;

        /// <summary>
        /// Holds button, shift and coordinates exactly as the control reported them, with no
        /// conversion to MouseButtons or Keys. Nothing is copied back to the control.
        /// </summary>
        public _IMSVidCtlEvents_MouseUpEvent(System.Int16 button, System.Int16 shift, int x, int y)
        {
            this.button=button;
            this.shift=shift;
            this.x=x;
            this.y=y;
        }
    }

    ///<summary>_IMSVidCtlEvents_MouseMoveEvent</summary>
    public class _IMSVidCtlEvents_MouseMoveEvent
    {
        ///<summary>button</summary>
        public short button;

        ///<summary>shift</summary>
        public short shift;

        ///<summary>x</summary>
        public int x;

        ///<summary>y</summary>
        public int y;

        /// <summary>
        /// Same layout as the mouse-up arguments; nothing flows back.
        /// </summary>
        public _IMSVidCtlEvents_MouseMoveEvent(System.Int16 button, System.Int16 shift, int x, int y)
        {
            this.button=button;
            this.shift=shift;
            this.x=x;
            this.y=y;
        }
    }

    ///<summary>_IMSVidCtlEvents_MouseDownEvent</summary>
    public class _IMSVidCtlEvents_MouseDownEvent
    {
        ///<summary>button</summary>
        public short button;

        ///<summary>shift</summary>
        public short shift;

        ///<summary>x</summary>
        public int x;

        ///<summary>y</summary>
        public int y;

        /// <summary>
        /// Same layout as the mouse-up arguments; nothing flows back.
        /// </summary>
        public _IMSVidCtlEvents_MouseDownEvent(System.Int16 button, System.Int16 shift, int x, int y)
        {
            this.button=button;
            this.shift=shift;
            this.x=x;
            this.y=y;
        }
    }

    ///<summary>_IMSVidCtlEvents_KeyUpEvent</summary>
    public class _IMSVidCtlEvents_KeyUpEvent
    {
        ///<summary>keyCode</summary>
        public short keyCode;

        ///<summary>shift</summary>
        public short shift;

        /// <summary>
        /// After handlers run, keyCode is written back into the COM call and shift is not.
        /// </summary>
        public _IMSVidCtlEvents_KeyUpEvent(System.Int16 keyCode, System.Int16 shift)
        {
            this.keyCode=keyCode;
            this.shift=shift;
        }
    }

    ///<summary>_IMSVidCtlEvents_KeyPressEvent</summary>
    public class _IMSVidCtlEvents_KeyPressEvent
    {
        ///<summary>keyAscii</summary>
        public short keyAscii;

        /// <summary>
        /// Example: a handler that sets e.keyAscii to 0 makes the multicaster store 0 into the
        /// control's ref keyAscii.
        /// </summary>
        public _IMSVidCtlEvents_KeyPressEvent(System.Int16 keyAscii)
        {
            this.keyAscii=keyAscii;
        }
    }

    ///<summary>_IMSVidCtlEvents_KeyDownEvent</summary>
    public class _IMSVidCtlEvents_KeyDownEvent
    {
        ///<summary>keyCode</summary>
        public short keyCode;

        ///<summary>shift</summary>
        public short shift;

        /// <summary>
        /// As with KeyUp, only keyCode returns to the control after handlers run.
        /// </summary>
        public _IMSVidCtlEvents_KeyDownEvent(System.Int16 keyCode, System.Int16 shift)
        {
            this.keyCode=keyCode;
            this.shift=shift;
        }
    }

    ///<summary>Handler for _IMSVidCtlEvents_Error</summary>
    public delegate void _IMSVidCtlEvents_ErrorEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_ErrorEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_KeyDown</summary>
    public delegate void _IMSVidCtlEvents_KeyDownEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_KeyDownEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_KeyPress</summary>
    public delegate void _IMSVidCtlEvents_KeyPressEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_KeyPressEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_StateChange</summary>
    public delegate void _IMSVidCtlEvents_StateChangeEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_StateChangeEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_MouseUp</summary>
    public delegate void _IMSVidCtlEvents_MouseUpEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_MouseUpEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_MouseMove</summary>
    public delegate void _IMSVidCtlEvents_MouseMoveEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_MouseMoveEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_MouseDown</summary>
    public delegate void _IMSVidCtlEvents_MouseDownEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_MouseDownEvent e);

    ///<summary>Handler for _IMSVidCtlEvents_KeyUp</summary>
    public delegate void _IMSVidCtlEvents_KeyUpEventHandler(object sender, AxMSVidCtlLib._IMSVidCtlEvents_KeyUpEvent e);

    ///<summary> Event multicaster implementation</summary>
    public class AxMSVidCtlEventMulticaster : MSVidCtlLib._IMSVidCtlEvents
    {
        /// <summary>
        /// The wrapper whose Raise methods receive every event. It is also passed as sender, so
        /// handlers see the AxMSVidCtl rather than this multicaster.
        /// </summary>
        private AxMSVidCtlLib.AxMSVidCtl parent;

        /// <summary>
        /// CreateSink passes the wrapper here before the connection is advised, so parent is set
        /// before any callback can arrive.
        /// </summary>
        public AxMSVidCtlEventMulticaster(AxMSVidCtlLib.AxMSVidCtl parent)
        {
            this.parent = parent;
        }

        /// <summary>
        /// Builds a new argument object on each call and forwards it with the parent as sender.
        /// </summary>
        public virtual void StateChange(MSVidCtlLib.MSVidCtlStateList prevState, MSVidCtlLib.MSVidCtlStateList currState)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_StateChangeEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_StateChangeEvent(prevState, currState);
            parent.RaiseOnStateChange(parent, e);
        }

        /// <summary>
        /// Example: the control passes description "x" and cancelDisplay 0 by reference, and a
        /// handler sets e.cancelDisplay to 1. After RaiseOnError returns, cancelDisplay holds 1 for
        /// the control. With no handlers attached, the original values are written back unchanged.
        /// </summary>
        public virtual void Error(short number, ref string description, int scode, string source, string helpFile, int helpContext, ref sbyte cancelDisplay)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_ErrorEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_ErrorEvent(number, description, scode, source, helpFile, helpContext, cancelDisplay);
            parent.RaiseOnError(parent, e);
            // The copy back has to follow the raise; placing it earlier would hand the control the
            // original values and ignore the handlers.
            description = e.description;
            cancelDisplay = e.cancelDisplay;
        }

        /// <summary>
        /// The COM parameters here are all by value, so nothing a handler changes returns to the
        /// control; the same holds for MouseMove and MouseDown.
        /// </summary>
        public virtual void MouseUp(short button, short shift, int x, int y)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_MouseUpEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_MouseUpEvent(button, shift, x, y);
            parent.RaiseOnMouseUpEvent(parent, e);
        }

        public virtual void MouseMove(short button, short shift, int x, int y)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_MouseMoveEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_MouseMoveEvent(button, shift, x, y);
            parent.RaiseOnMouseMoveEvent(parent, e);
        }

        public virtual void MouseDown(short button, short shift, int x, int y)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_MouseDownEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_MouseDownEvent(button, shift, x, y);
            parent.RaiseOnMouseDownEvent(parent, e);
        }

        /// <summary>
        /// keyCode arrives by reference and takes the handlers' value back. shift is by value, so
        /// changes to e.shift are lost.
        /// </summary>
        public virtual void KeyUp(ref short keyCode, short shift)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_KeyUpEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_KeyUpEvent(keyCode, shift);
            parent.RaiseOnKeyUpEvent(parent, e);
            keyCode = e.keyCode;
        }

        /// <summary>
        /// keyAscii takes whatever the handlers left in e.keyAscii, or its original value if none
        /// changed it.
        /// </summary>
        public virtual void KeyPress(ref short keyAscii)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_KeyPressEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_KeyPressEvent(keyAscii);
            parent.RaiseOnKeyPressEvent(parent, e);
            keyAscii = e.keyAscii;
        }

        /// <summary>
        /// Mirrors KeyUp: only keyCode is returned to the control.
        /// </summary>
        public virtual void KeyDown(ref short keyCode, short shift)
        {
            AxMSVidCtlLib._IMSVidCtlEvents_KeyDownEvent e = new AxMSVidCtlLib._IMSVidCtlEvents_KeyDownEvent(keyCode, shift);
            parent.RaiseOnKeyDownEvent(parent, e);
            keyCode = e.keyCode;
        }

        /// <summary>
        /// Each callback creates a fresh EventArgs; the COM call carries no data.
        /// </summary>
        public virtual void DblClick()
        {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnDblClick(parent, e);
        }

        public virtual void Click()
        {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnClickEvent(parent, e);
        }
    }
}
