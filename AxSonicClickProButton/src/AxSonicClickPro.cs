/*
 * Hosts a COM button control in a Windows Forms AxHost and exposes its settings, methods and
 * events as managed members. AxHost calls AttachInterfaces, which casts the created control to
 * _SonicClickPro and stores it in ocx, the only place that field is set. Every property and method
 * forwards to ocx and throws InvalidActiveXStateException while it is still null. Colors, fonts
 * and pictures are converted between .NET and OLE types on each access, and all other values pass
 * through unchanged. CreateSink subscribes an AxSonicClickProEventMulticaster to the control's
 * event interface, DetachSink ends that subscription, and the RaiseOn methods fire this class's
 * events.
 */
namespace AxSonicClickProButton
{
    using System;
    using System.ComponentModel; // DefaultEventAttribute
    using System.Drawing; // Color
    using System.Runtime.InteropServices; // ComAliasName... 
    using System.Windows.Forms; // AxHost
    using stdole; // StdFont
    using Font = System.Drawing.Font; // stdole has a Font too

    #pragma warning disable CS0067  // The event is never used
    #pragma warning disable CS0169  // The field is never used
    #pragma warning disable CS1591  // Missing XML comment for publicly visible type or member


    /// <summary>
    /// Windows Forms host for the SonicClickPro button ActiveX control.
    /// </summary>
    [DesignTimeVisible(true)]
    [AxHost.ClsidAttribute("{2283c8a1-9baf-4b2c-a313-adf7899be714}")]
    [DefaultEvent("ClickEvent")]
    public class AxSonicClickPro : AxHost
    {
        /// <summary>
        /// Typed reference to the hosted control; AttachInterfaces is the only code that assigns
        /// it. Every member tests it for null first, so it marks the line between a host that
        /// exists and one that can actually be used. While it is null, any get, set or method call
        /// throws InvalidActiveXStateException naming the member and the kind of access, instead of
        /// failing later with a null reference.
        /// </summary>
        private SonicClickProButton._SonicClickPro ocx;
        /// <summary>
        /// Receiver for the control's outgoing notifications, created in CreateSink with a
        /// reference back to this host. It is held in a field next to the cookie that registers it,
        /// so the object subscribed to the control's connection point remains referenced by the
        /// host.
        /// </summary>
        private AxSonicClickProEventMulticaster eventMulticaster;
        /// <summary>
        /// Handle for the event subscription made in CreateSink; DetachSink calls Disconnect on it.
        /// It stays null if CreateSink failed before the connection was made, and DetachSink's
        /// catch block then absorbs the error from calling Disconnect on null.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;


        /// <summary>
        /// The CLSID string handed to AxHost is the same identifier as the ClsidAttribute on the
        /// class, and AxHost uses it to create the ActiveX instance, so the two must be changed
        /// together. The body is empty because creation, interface attachment and sink setup all
        /// happen later through AxHost's overridable steps.
        /// </summary>
        public AxSonicClickPro() : base("2283c8a1-9baf-4b2c-a313-adf7899be714")
        {
        }


        /// <summary>
        /// First of the z_ prefixed properties, which use DispIds starting at 0x40030000 and are
        /// hidden both from the property grid by Browsable(false) and from generated designer code
        /// by the Hidden setting. Each follows one pattern: null check on ocx, then a single call
        /// on the interface member of the same name. This one forwards an AlphaStylesSC enum value
        /// in both directions.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030000)]
        public virtual SonicClickProButton.AlphaStylesSC z_Alpha
        {
            get
            {
                // Guard used by every accessor in the class: with no attached control there is
                // nothing to forward to, so the call stops here rather than failing with a null
                // reference on the next line.
                if (this.ocx == null)
                {
                    // The exception carries the property name as a literal string and PropertyGet
                    // as the access kind, telling the caller a read was attempted before the
                    // control was attached. The string is not tied to the property name by the
                    // compiler, so a rename must update it by hand.
                    throw new AxHost.InvalidActiveXStateException("z_Alpha", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The read goes straight to the COM interface and nothing is cached on the managed
                // side, so each read reflects the control's current state and costs one interop
                // call.
                return this.ocx.z_Alpha;
            }
            set
            {
                if (this.ocx == null)
                {
                    // Same guard as the getter but tagged PropertySet, so the exception tells a
                    // write apart from a read on the same property.
                    throw new AxHost.InvalidActiveXStateException("z_Alpha", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No range or enum check happens in the wrapper; an undefined AlphaStylesSC value,
                // such as one cast from an arbitrary integer, is handed to the control as it is.
                this.ocx.z_Alpha = value;
            }
        }


        /// <summary>
        /// Integer companion of z_Alpha, forwarded without clamping. Assigning 300, for example,
        /// sends 300 to the control; whether that is accepted, limited or refused is up to the
        /// control, and a failure reported by the control would arrive as an exception from the
        /// interop call rather than from this wrapper's checks.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030001)]
        public virtual int z_AlphaValue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_AlphaValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_AlphaValue;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_AlphaValue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_AlphaValue = value;
            }
        }


        /// <summary>
        /// Color properties are kept by the control as OLE_COLOR numbers, which is what the
        /// ComAliasName of System.UInt32 records. The wrapper converts on every read and write, so
        /// callers work only with System.Drawing.Color and never see the raw number.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030002)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ArrowColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // GetColorFromOleColor turns the stored number back into a Color. A plain value
                // such as 0x000000FF, with red in the lowest byte, reads back as red; a value with
                // the high bit set, such as 0x8000000F, is read as a system color reference rather
                // than as literal RGB.
                return AxHost.GetColorFromOleColor(this.ocx.z_ArrowColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // GetOleColorFromColor packs the color as 0x00BBGGRR. Color.Blue (R 0, G 0, B 255)
                // becomes 0x00FF0000, and the alpha channel is dropped, so a half-transparent red
                // is stored as 0x000000FF and reads back fully opaque.
                this.ocx.z_ArrowColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Forwards an ArrowDirectionSC value unchanged both ways. Because of the Hidden
        /// serialization setting it is never written into InitializeComponent, so code-generated
        /// designer output will not set it.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030003)]
        public virtual SonicClickProButton.ArrowDirectionSC z_ArrowDirection
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowDirection", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ArrowDirection;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowDirection", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ArrowDirection = value;
            }
        }

        /// <summary>
        /// ArrowPositionSC pass-through. The DispId attribute records which dispatch entry of the
        /// control this managed property corresponds to; AxHost reads these attributes when
        /// matching the control's own property identifiers to managed properties, so each number
        /// has to agree with the control's type library.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030004)]
        public virtual SonicClickProButton.ArrowPositionSC z_ArrowPosition
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowPosition", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ArrowPosition;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowPosition", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ArrowPosition = value;
            }
        }


        /// <summary>
        /// Boolean flag forwarded unchanged. Nothing in this wrapper links it to z_ArrowColor,
        /// z_ArrowDirection or z_ArrowSize; any dependency between showing the arrow and its other
        /// settings lives inside the control.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030005)]
        public virtual bool z_ArrowShow
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowShow", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ArrowShow;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowShow", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ArrowShow = value;
            }
        }


        /// <summary>
        /// Integer forwarded without filtering: zero and negative numbers are not rejected here, so
        /// setting -5 sends -5 to the control.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030006)]
        public virtual int z_ArrowSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ArrowSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ArrowSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ArrowSize = value;
            }
        }


        /// <summary>
        /// Boolean sent to the control's z_AutoSize member. It is separate from the public AutoSize
        /// property further down, which calls a different interface member with its own DispId.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030007)]
        public virtual bool z_AutoSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_AutoSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_AutoSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_AutoSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_AutoSize = value;
            }
        }


        /// <summary>
        /// First of two border colors. Both use the same OLE_COLOR helpers, so assigning
        /// SystemColors.Control stores 0x8000000F, a reference the control can resolve to the
        /// current system color, while a Color built with Color.FromArgb is stored as fixed RGB.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030008)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_BorderColor1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderColor1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_BorderColor1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderColor1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_BorderColor1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second border color, independent of z_BorderColor1 in this wrapper: writing one never
        /// touches the other, and each write is its own interop call.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030009)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_BorderColor2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderColor2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_BorderColor2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderColor2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_BorderColor2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Integer forwarded without adjustment; an assignment of 0 goes through as 0, and any
        /// limits are applied by the control, if at all.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003000A)]
        public virtual int z_BorderSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_BorderSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_BorderSize = value;
            }
        }


        /// <summary>
        /// BorderStylesSC value forwarded as given. The exception names in the getter and setter
        /// keep the z_ prefix, so a failure message points at this member rather than at the public
        /// BorderStyle.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003000B)]
        public virtual SonicClickProButton.BorderStylesSC z_BorderStyle
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderStyle", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_BorderStyle;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_BorderStyle", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_BorderStyle = value;
            }
        }


        /// <summary>
        /// The button colors come in numbered pairs for the Down, Extra, Normal and Over names.
        /// Each of the eight is an independent OLE_COLOR property with the same conversion in both
        /// directions and no shared state apart from ocx.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003000C)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorDown1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorDown1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorDown1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorDown1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorDown1 = AxHost.GetOleColorFromColor(value);
            }
        }

        /// <summary>
        /// Pair partner of z_ButtonColorDown1, with the next DispId. Reading it right after a write
        /// returns what the control stored, which can differ from the written Color in alpha, since
        /// only the RGB bytes survive the conversion.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003000D)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorDown2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorDown2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorDown2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorDown2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorDown2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Color.FromArgb(0x12, 0x34, 0x56) written here is stored as 0x00563412: red in the lowest
        /// byte, green above it, blue above that, and the top byte zero.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003000E)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorExtra1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorExtra1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorExtra1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorExtra1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorExtra1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Same round trip as z_ButtonColorExtra1; Color.White (255, 255, 255) is stored as
        /// 0x00FFFFFF and read back as white.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003000F)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorExtra2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorExtra2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorExtra2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorExtra2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorExtra2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// First Normal color. The null check runs before the conversion, so a write on a host with
        /// no attached control throws without converting the color.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030010)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorNormal1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorNormal1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorNormal1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorNormal1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorNormal1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second Normal color. Getter and setter are symmetric, so a Color read here can be
        /// written back to this or any other color property without extra work by the caller.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030011)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorNormal2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorNormal2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorNormal2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorNormal2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorNormal2 = AxHost.GetOleColorFromColor(value);
            }
        }

        /// <summary>
        /// First Over color, using the same helpers. System colors keep their reference form:
        /// SystemColors.Highlight is stored as a high-bit system value rather than as its current
        /// RGB.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030012)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorOver1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorOver1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorOver1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorOver1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorOver1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second Over color. It shares nothing with the public ButtonColorOver2, which reaches the
        /// control through a different interface member and DispId.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030013)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_ButtonColorOver2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorOver2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_ButtonColorOver2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorOver2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorOver2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Integer forwarded unchanged. The attribute is written here as
        /// DesignerSerializationVisibilityAttribute instead of the shorter form; both name the same
        /// attribute type, so the behavior matches the other z_ properties.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030014)]
        public virtual int z_ButtonColorSplitSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorSplitSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonColorSplitSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonColorSplitSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonColorSplitSize = value;
            }
        }


        /// <summary>
        /// ButtonShapesSC value forwarded both ways with no translation; the enum comes from the
        /// control's interop assembly, so its members are whatever that assembly declares.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030015)]
        public virtual SonicClickProButton.ButtonShapesSC z_ButtonShape
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonShape", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonShape;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonShape", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonShape = value;
            }
        }


        /// <summary>
        /// ButtonSplitSC forwarded unchanged. Reads are live: if the control changes this value on
        /// its own, the next get returns the new value because nothing is cached here.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030016)]
        public virtual SonicClickProButton.ButtonSplitSC z_ButtonSplit
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonSplit", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonSplit;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonSplit", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonSplit = value;
            }
        }


        /// <summary>
        /// ButtonStatesSC read from or written to the control. A write from code takes the same
        /// path as any other setter; whether that write also raises notifications is decided by the
        /// control, not by this wrapper.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030017)]
        public virtual SonicClickProButton.ButtonStatesSC z_ButtonState
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonState", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonState;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonState", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonState = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged. Any relation to z_ButtonState is kept by the control alone;
        /// apart from the ocx reference, the wrapper keeps no state shared between properties.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030018)]
        public virtual bool z_ButtonStateChange
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStateChange", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonStateChange;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStateChange", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonStateChange = value;
            }
        }


        /// <summary>
        /// First of three ButtonStylesSC properties for the Down, Normal and Over names. They share
        /// one enum type, so a value read from one can be assigned to another directly.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030019)]
        public virtual SonicClickProButton.ButtonStylesSC z_ButtonStyleDown
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStyleDown", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonStyleDown;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStyleDown", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonStyleDown = value;
            }
        }


        /// <summary>
        /// ButtonStylesSC for the Normal name, with the DispId that follows z_ButtonStyleDown.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003001A)]
        public virtual SonicClickProButton.ButtonStylesSC z_ButtonStyleNormal
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStyleNormal", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonStyleNormal;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStyleNormal", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonStyleNormal = value;
            }
        }


        /// <summary>
        /// Third ButtonStylesSC property; its get and set each make exactly one interop call after
        /// the null check.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003001B)]
        public virtual SonicClickProButton.ButtonStylesSC z_ButtonStyleOver
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStyleOver", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonStyleOver;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonStyleOver", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonStyleOver = value;
            }
        }


        /// <summary>
        /// ButtonThemesSC forwarded unchanged. Theme names are read with ThemeName, and theme
        /// definitions are saved or loaded with SaveButtonTheme and LoadButtonTheme, all of which
        /// also go through ocx.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003001C)]
        public virtual SonicClickProButton.ButtonThemesSC z_ButtonTheme
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonTheme", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ButtonTheme;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ButtonTheme", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ButtonTheme = value;
            }
        }


        /// <summary>
        /// Text sent to the control's z_Caption member. Any string, null or empty included, reaches
        /// the interop call unchanged. It is separate from the public Caption, which uses the
        /// standard caption DispId.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003001D)]
        public virtual string z_Caption
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Caption", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Caption;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Caption", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Caption = value;
            }
        }


        /// <summary>
        /// CaptionAlignmentsSC forwarded as it is in both directions.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003001E)]
        public virtual SonicClickProButton.CaptionAlignmentsSC z_CaptionAlignment
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionAlignment", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionAlignment;
             }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionAlignment", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionAlignment = value;
            }
        }


        /// <summary>
        /// CaptionAlignPosSC forwarded unchanged. It is a separate member from z_CaptionAlignment
        /// with its own enum type, so values of one cannot be assigned to the other without a cast.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003001F)]
        public virtual SonicClickProButton.CaptionAlignPosSC z_CaptionAlignPos
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionAlignPos", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionAlignPos;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionAlignPos", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionAlignPos = value;
            }
        }


        /// <summary>
        /// CaptionAnimationsSC forwarded without change.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030020)]
        public virtual SonicClickProButton.CaptionAnimationsSC z_CaptionAnimation
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionAnimation", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionAnimation;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionAnimation", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionAnimation = value;
            }
        }


        /// <summary>
        /// Caption color converted like the other colors: Color.Black (0, 0, 0) becomes 0x00000000
        /// on write, and 0 read back becomes opaque black.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030021)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_CaptionColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_CaptionColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// CaptionEffectsSC forwarded unchanged, one interop call per access.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030022)]
        public virtual SonicClickProButton.CaptionEffectsSC z_CaptionEffect
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionEffect", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionEffect;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionEffect", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionEffect = value;
            }
        }


        /// <summary>
        /// Same OLE_COLOR conversion as z_CaptionColor; the control stores the two colors
        /// separately.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030023)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_CaptionEffectColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionEffectColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_CaptionEffectColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionEffectColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionEffectColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// One of four integer caption offsets (Bottom, Left, Right, Top), each forwarded on its
        /// own. Setting all four takes four interop calls, and the control sees them one at a time
        /// in the order the caller assigns them.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030024)]
        public virtual int z_CaptionPosBottom
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosBottom", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionPosBottom;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosBottom", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionPosBottom = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; negative numbers are not rejected by the wrapper.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030025)]
        public virtual int z_CaptionPosLeft
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosLeft", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionPosLeft;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosLeft", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionPosLeft = value;
            }
        }

        /// <summary>
        /// Integer forwarded unchanged, with the DispId after z_CaptionPosLeft.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030026)]
        public virtual int z_CaptionPosRight
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosRight", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionPosRight;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosRight", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionPosRight = value;
            }
        }

        /// <summary>
        /// Last of the four caption offsets; the int passes straight through like the others.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030027)]
        public virtual int z_CaptionPosTop
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosTop", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_CaptionPosTop;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_CaptionPosTop", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_CaptionPosTop = value;
            }
        }


        /// <summary>
        /// Boolean forwarded to the control. The DblClick event below fires only when a
        /// notification arrives through the event sink, so any effect this flag has on that event
        /// happens inside the control.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030028)]
        public virtual bool z_DoubleClickEnable
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_DoubleClickEnable", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_DoubleClickEnable;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_DoubleClickEnable", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_DoubleClickEnable = value;
            }
        }

        /// <summary>
        /// EffectsSC value forwarded unchanged. The same enum is the parameter type of DrawEffect,
        /// whose parameterless overload passes EffectsSC.z_NotSelectedEffect.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030029)]
        public virtual SonicClickProButton.EffectsSC z_Effects
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Effects", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Effects;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Effects", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Effects = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003002A)]
        public virtual bool z_EnableEffects
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_EnableEffects", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_EnableEffects;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_EnableEffects", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_EnableEffects = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged; it sits next to z_FadeDelay, but the wrapper enforces no
        /// link between them.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003002B)]
        public virtual bool z_Fade
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Fade", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Fade;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Fade", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Fade = value;
            }
        }


        /// <summary>
        /// Integer passed through as is; 0 is sent as 0.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003002C)]
        public virtual int z_FadeDelay
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_FadeDelay", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_FadeDelay;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_FadeDelay", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_FadeDelay = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged; the wrapper does not compare it with other instances of this
        /// host.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003002D)]
        public virtual string z_GroupName
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_GroupName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_GroupName;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_GroupName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_GroupName = value;
            }
        }


        /// <summary>
        /// IconEffectsSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003002F)]
        public virtual SonicClickProButton.IconEffectsSC z_IconEffect
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconEffect", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconEffect;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconEffect", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconEffect = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC value. The same enum type is used by z_PicNormalLoad, z_PicOverLoad,
        /// z_PicDownLoad and z_TextureImageLoad, so values can be copied between them directly.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030030)]
        public virtual SonicClickProButton.PicLoadOptionsSC z_IconLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconLoad = value;
            }
        }


        /// <summary>
        /// IconPositionsSC forwarded unchanged; the numeric offsets are the separate z_IconPosX and
        /// z_IconPosY properties.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030031)]
        public virtual SonicClickProButton.IconPositionsSC z_IconPos
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconPos", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconPos;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconPos", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconPos = value;
            }
        }

        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030032)]
        public virtual int z_IconPosX
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconPosX", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconPosX;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconPosX", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconPosX = value;
            }
        }

        /// <summary>
        /// Integer forwarded unchanged, with the DispId one above z_IconPosX.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030033)]
        public virtual int z_IconPosY
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconPosY", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconPosY;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconPosY", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconPosY = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030034)]
        public virtual bool z_IconShow
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconShow", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconShow;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconShow", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconShow = value;
            }
        }


        /// <summary>
        /// Integer forwarded with no bounds applied here; 0 and 1000 both reach the control as
        /// given.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030035)]
        public virtual int z_IconSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_IconSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_IconSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_IconSize = value;
            }
        }


        /// <summary>
        /// OLE_COLOR conversion as for the other colors. Because alpha is discarded on write,
        /// transparency cannot be carried by the Color passed in; only the RGB bytes reach the
        /// control.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030036)]
        [ComAliasNameAttribute("System.UInt32")]
        public virtual Color z_MaskColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_MaskColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.z_MaskColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_MaskColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_MaskColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// ModesSC forwarded unchanged; z_ModeSymbol and z_ModeValue are separate members with
        /// their own DispIds.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030037)]
        public virtual SonicClickProButton.ModesSC z_Mode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Mode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Mode = value;
            }
        }


        /// <summary>
        /// ModesSymbolsSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030038)]
        public virtual SonicClickProButton.ModesSymbolsSC z_ModeSymbol
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ModeSymbol", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ModeSymbol;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ModeSymbol", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ModeSymbol = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; written with the long attribute name, which means the same
        /// as the short form.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030039)]
        public virtual int z_ModeValue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ModeValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ModeValue;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ModeValue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ModeValue = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged. The three Pic...Load properties here run Normal,
        /// Over, Down with ascending DispIds.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003003E)]
        public virtual SonicClickProButton.PicLoadOptionsSC z_PicNormalLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicNormalLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_PicNormalLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicNormalLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_PicNormalLoad = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003003F)]
        public virtual SonicClickProButton.PicLoadOptionsSC z_PicOverLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicOverLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_PicOverLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicOverLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_PicOverLoad = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged; image data itself goes in through the LoadImage
        /// methods, not through this property.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030040)]
        public virtual SonicClickProButton.PicLoadOptionsSC z_PicDownLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicDownLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_PicDownLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicDownLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_PicDownLoad = value;
            }
        }


        /// <summary>
        /// PicUseSC forwarded as it is.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030041)]
        public virtual SonicClickProButton.PicUseSC z_PicUse
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicUse", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_PicUse;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicUse", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_PicUse = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030042)]
        public virtual bool z_PicQualityHigh
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicQualityHigh", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_PicQualityHigh;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_PicQualityHigh", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_PicQualityHigh = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; z_RoundWidth and z_RoundSizeAuto are separate members.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030044)]
        public virtual int z_RoundHeight
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_RoundHeight", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_RoundHeight;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_RoundHeight", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_RoundHeight = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged; the wrapper does not recompute z_RoundWidth or
        /// z_RoundHeight when it changes.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030045)]
        public virtual bool z_RoundSizeAuto
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_RoundSizeAuto", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_RoundSizeAuto;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_RoundSizeAuto", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_RoundSizeAuto = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; the long attribute name again, with the same effect.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030046)]
        public virtual int z_RoundWidth
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_RoundWidth", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_RoundWidth;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_RoundWidth", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_RoundWidth = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged. No path check or file access happens in this wrapper; any
        /// file handling is done by the control.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030048)]
        public virtual string z_SettingsFile
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SettingsFile", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SettingsFile;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SettingsFile", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SettingsFile = value;
            }
        }


        /// <summary>
        /// FocusStylesSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030049)]
        public virtual SonicClickProButton.FocusStylesSC z_ShowFocus
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ShowFocus", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ShowFocus;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ShowFocus", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ShowFocus = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged; the per-action choices are z_SoundClick, z_SoundDown,
        /// z_SoundIn, z_SoundOut and z_SoundUp.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003004A)]
        public virtual bool z_Sound
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Sound", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Sound;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Sound", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Sound = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged; all five sound-choice properties share this enum
        /// type.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003004B)]
        public virtual SonicClickProButton.SoundEffectSC z_SoundClick
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundClick", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundClick;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundClick", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundClick = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged, null included.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003004C)]
        public virtual string z_SoundCustom1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundCustom1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundCustom1;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundCustom1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundCustom1 = value;
            }
        }


        /// <summary>
        /// Second custom sound string, stored apart from z_SoundCustom1.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003004D)]
        public virtual string z_SoundCustom2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundCustom2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundCustom2;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundCustom2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundCustom2 = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003004E)]
        public virtual SonicClickProButton.SoundEffectSC z_SoundDown
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundDown", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundDown;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundDown", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundDown = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged, with the DispId after z_SoundDown.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003004F)]
        public virtual SonicClickProButton.SoundEffectSC z_SoundIn
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundIn", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundIn;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundIn", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundIn = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030050)]
        public virtual SonicClickProButton.SoundEffectSC z_SoundOut
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundOut", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundOut;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundOut", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundOut = value;
            }
        }


        /// <summary>
        /// Last SoundEffectSC property of the z_ group; forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030051)]
        public virtual SonicClickProButton.SoundEffectSC z_SoundUp
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundUp", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_SoundUp;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_SoundUp", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_SoundUp = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged; z_TextureAlpha, z_TextureImageLoad and z_TextureType are
        /// separate members.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030052)]
        public virtual bool z_Texture
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Texture", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Texture;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Texture", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Texture = value;
            }
        }


        /// <summary>
        /// Integer forwarded without range check; 255 and 1000 both reach the control as given.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030053)]
        public virtual int z_TextureAlpha
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TextureAlpha", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_TextureAlpha;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TextureAlpha", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_TextureAlpha = value;
            }
        }

        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged, the same enum as the other load options.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030055)]
        public virtual SonicClickProButton.PicLoadOptionsSC z_TextureImageLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TextureImageLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_TextureImageLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TextureImageLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_TextureImageLoad = value;
            }
        }


        /// <summary>
        /// TextureTypeSC forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030056)]
        public virtual SonicClickProButton.TextureTypeSC z_TextureType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TextureType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_TextureType;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TextureType", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_TextureType = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged; the three integers below are separate members.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030057)]
        public virtual bool z_Tint
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Tint", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_Tint;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_Tint", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_Tint = value;
            }
        }

        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030058)]
        public virtual int z_TintBright
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TintBright", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_TintBright;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TintBright", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_TintBright = value;
            }
        }

        /// <summary>
        /// Integer forwarded unchanged, with no wrapping or clamping of the number.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x40030059)]
        public virtual int z_TintHue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TintHue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_TintHue;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TintHue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_TintHue = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003005A)]
        public virtual int z_TintSaturation
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TintSaturation", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_TintSaturation;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_TintSaturation", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_TintSaturation = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged; null and empty strings are not treated specially here.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003005B)]
        public virtual string z_ToolTip
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ToolTip", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_ToolTip;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_ToolTip", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_ToolTip = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003005C)]
        public virtual bool z_UpMotion
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_UpMotion", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_UpMotion;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_UpMotion", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_UpMotion = value;
            }
        }


        /// <summary>
        /// Last z_ property; a boolean forwarded unchanged.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x4003005D)]
        public virtual bool z_UserDrag
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_UserDrag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.z_UserDrag;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("z_UserDrag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.z_UserDrag = value;
            }
        }


        /// <summary>
        /// Unlike the z_ group, this and the following properties lack Browsable(false), so they
        /// appear in the property grid, while Hidden still keeps them out of generated designer
        /// code. Editing a value in the grid calls the setter, which sends it to the control at
        /// once.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x400300A3)]
        public virtual string ThemeString
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ThemeString", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ThemeString;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ThemeString", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ThemeString = value;
            }
        }


        /// <summary>
        /// Start of the public set, whose DispIds count down from 0x6803005B. Alpha and z_Alpha
        /// share AlphaStylesSC but call different interface members, so nothing here makes a write
        /// to one show up in the other.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803005B)]
        public virtual SonicClickProButton.AlphaStylesSC Alpha
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Alpha", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Alpha;
            }
            set 
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Alpha", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Alpha = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; values are not clamped, so 300 is sent as 300.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803005A)]
        public virtual int AlphaValue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("AlphaValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AlphaValue;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("AlphaValue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AlphaValue = value;
            }
        }


        /// <summary>
        /// Uses the short ComAliasName form of the attribute; the conversion matches z_ArrowColor.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030059)]
        [ComAliasName("System.UInt32")]
        public virtual Color ArrowColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // OLE_COLOR 0x0000FF00, with green in the middle byte, reads back as pure green.
                return AxHost.GetColorFromOleColor(this.ocx.ArrowColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Color.FromArgb(200, 10, 20, 30) is stored as 0x001E140A; the alpha of 200 is
                // lost.
                this.ocx.ArrowColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// ArrowDirectionSC forwarded unchanged, the same enum as z_ArrowDirection.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030058)]
        public virtual SonicClickProButton.ArrowDirectionSC ArrowDirection
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowDirection", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ArrowDirection;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowDirection", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ArrowDirection = value;
            }
        }


        /// <summary>
        /// ArrowPositionSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030057)]
        public virtual SonicClickProButton.ArrowPositionSC ArrowPosition
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowPosition", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ArrowPosition;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowPosition", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ArrowPosition = value;
            }
        }



        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030056)]
        public virtual bool ArrowShow
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowShow", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ArrowShow;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowShow", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ArrowShow = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; negative values are not filtered.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030055)]
        public virtual int ArrowSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ArrowSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ArrowSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ArrowSize = value;
            }
        }


        /// <summary>
        /// Forwards to the control's AutoSize member. Declared virtual without override, it is a
        /// separate member of this class rather than an override of any inherited AutoSize, so code
        /// holding the host through a base-class reference uses the base member instead.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030054)]
        public virtual bool AutoSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("AutoSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("AutoSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoSize = value;
            }
        }


        /// <summary>
        /// Border color converted on each access; SystemColors values keep their high-bit system
        /// form.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030053)]
        [ComAliasName("System.UInt32")]
        public virtual Color BorderColor1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderColor1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.BorderColor1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderColor1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BorderColor1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second border color; writing it never changes BorderColor1.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030052)]
        [ComAliasName("System.UInt32")]
        public virtual Color BorderColor2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderColor2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.BorderColor2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderColor2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BorderColor2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030051)]
        public virtual int BorderSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BorderSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BorderSize = value;
            }
        }


        /// <summary>
        /// BorderStylesSC forwarded unchanged; the exception strings say BorderStyle without the z_
        /// prefix.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030050)]
        public virtual SonicClickProButton.BorderStylesSC BorderStyle
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderStyle", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BorderStyle;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BorderStyle", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BorderStyle = value;
            }
        }


        /// <summary>
        /// First of the eight public button colors, each converted independently like the z_ set.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803004F)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorDown1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorDown1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorDown1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorDown1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorDown1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second Down color; one interop call for each read or write.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803004E)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorDown2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorDown2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorDown2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorDown2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorDown2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Color.Red written here becomes 0x000000FF.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803004D)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorExtra1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorExtra1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorExtra1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorExtra1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorExtra1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second Extra color; alpha is dropped on write.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803004C)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorExtra2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorExtra2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorExtra2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorExtra2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorExtra2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// First Normal color of the public set.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803004B)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorNormal1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorNormal1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorNormal1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorNormal1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorNormal1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second Normal color of the public set.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803004A)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorNormal2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorNormal2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorNormal2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorNormal2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorNormal2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// First Over color of the public set.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030049)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorOver1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorOver1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorOver1);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorOver1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorOver1 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Second Over color; SystemColors.Control would be stored as 0x8000000F.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030048)]
        [ComAliasName("System.UInt32")]
        public virtual Color ButtonColorOver2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorOver2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.ButtonColorOver2);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorOver2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorOver2 = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030047)]
        public virtual int ButtonColorSplitSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorSplitSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonColorSplitSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonColorSplitSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonColorSplitSize = value;
            }
        }


        /// <summary>
        /// ButtonShapesSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030046)]
        public virtual SonicClickProButton.ButtonShapesSC ButtonShape
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonShape", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonShape;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonShape", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonShape = value;
            }
        }


        /// <summary>
        /// ButtonSplitSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030045)]
        public virtual SonicClickProButton.ButtonSplitSC ButtonSplit
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonSplit", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonSplit;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonSplit", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonSplit = value;
            }
        }


        /// <summary>
        /// ButtonStatesSC forwarded unchanged; nothing is cached, so reads reflect the control's
        /// latest state.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030044)]
        public virtual SonicClickProButton.ButtonStatesSC ButtonState
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonState", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonState;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonState", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonState = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030043)]
        public virtual bool ButtonStateChange
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStateChange", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonStateChange;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStateChange", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonStateChange = value;
            }
        }


        /// <summary>
        /// ButtonStylesSC forwarded unchanged; shares its enum with ButtonStyleNormal and
        /// ButtonStyleOver.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030042)]
        public virtual SonicClickProButton.ButtonStylesSC ButtonStyleDown
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStyleDown", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonStyleDown;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStyleDown", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonStyleDown = value;
            }
        }


        /// <summary>
        /// ButtonStylesSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030041)]
        public virtual SonicClickProButton.ButtonStylesSC ButtonStyleNormal
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStyleNormal", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonStyleNormal;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStyleNormal", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonStyleNormal = value;
            }
        }


        /// <summary>
        /// ButtonStylesSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030040)]
        public virtual SonicClickProButton.ButtonStylesSC ButtonStyleOver
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStyleOver", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonStyleOver;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonStyleOver", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonStyleOver = value;
            }
        }


        /// <summary>
        /// ButtonThemesSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803003F)]
        public virtual SonicClickProButton.ButtonThemesSC ButtonTheme
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonTheme", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ButtonTheme;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ButtonTheme", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ButtonTheme = value;
            }
        }


        /// <summary>
        /// DispId -518 is the standard OLE dispatch identifier for a Caption stock property, unlike
        /// the custom identifiers used by the rest of the class.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(-518)]
        public virtual string Caption
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Caption", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Caption;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Caption", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Caption = value;
            }
        }


        /// <summary>
        /// CaptionAlignmentsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803003E)]
        public virtual SonicClickProButton.CaptionAlignmentsSC CaptionAlignment
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionAlignment", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionAlignment;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionAlignment", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionAlignment = value;
            }
        }


        /// <summary>
        /// CaptionAlignPosSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803003D)]
        public virtual SonicClickProButton.CaptionAlignPosSC CaptionAlignPos
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionAlignPos", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionAlignPos;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionAlignPos", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionAlignPos = value;
            }
        }


        /// <summary>
        /// CaptionAnimationsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803003C)]
        public virtual SonicClickProButton.CaptionAnimationsSC CaptionAnimation
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionAnimation", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionAnimation;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionAnimation", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionAnimation = value;
            }
        }


        /// <summary>
        /// Caption color; Color.Black becomes 0x00000000 on write.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803003B)]
        [ComAliasName("System.UInt32")]
        public virtual Color CaptionColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.CaptionColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// CaptionEffectsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803003A)]
        public virtual SonicClickProButton.CaptionEffectsSC CaptionEffect
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionEffect", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionEffect;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionEffect", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionEffect = value;
            }
        }


        /// <summary>
        /// Effect color, converted and stored separately from CaptionColor.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030039)]
        [ComAliasName("System.UInt32")]
        public virtual Color CaptionEffectColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionEffectColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.CaptionEffectColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionEffectColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionEffectColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Only font property: reads go through AxHost.GetFontFromIFont and writes through
        /// GetIFontFromFont. The ComAliasName records the COM type as stdole.StdFont, which is why
        /// the file aliases Font to System.Drawing.Font, since stdole also declares a Font.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030038)]
        [ComAliasName("stdole.StdFont")]
        public virtual Font CaptionFont
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionFont", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Turns the control's COM font object into a System.Drawing.Font that managed code
                // can use directly.
                return AxHost.GetFontFromIFont(this.ocx.CaptionFont);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionFont", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The object returned by GetIFontFromFont is cast to StdFont to match the
                // interface member's type; if that cast fails it throws InvalidCastException
                // before anything reaches the control.
                this.ocx.CaptionFont = (StdFont)AxHost.GetIFontFromFont(value);
            }
        }


        /// <summary>
        /// Integer offset forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030037)]
        public virtual int CaptionPosBottom
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosBottom", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionPosBottom;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosBottom", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionPosBottom = value;
            }
        }


        /// <summary>
        /// Integer offset forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030036)]
        public virtual int CaptionPosLeft
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosLeft", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionPosLeft;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosLeft", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionPosLeft = value;
            }
        }


        /// <summary>
        /// Integer offset forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030035)]
        public virtual int CaptionPosRight
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosRight", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionPosRight;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosRight", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionPosRight = value;
            }
        }


        /// <summary>
        /// Integer offset forwarded unchanged; like the other three it is its own interop call.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030034)]
        public virtual int CaptionPosTop
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosTop", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptionPosTop;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CaptionPosTop", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptionPosTop = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030033)]
        public virtual bool DoubleClickEnable
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("DoubleClickEnable", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DoubleClickEnable;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("DoubleClickEnable", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DoubleClickEnable = value;
            }
        }


        /// <summary>
        /// EffectsSC forwarded unchanged, the same enum DrawEffect accepts.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030032)]
        public virtual SonicClickProButton.EffectsSC Effects
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Effects", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Effects;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Effects", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Effects = value;
            }
        }


        /// <summary>
        /// The managed name differs from the control's: it reads and writes the interface's Enabled
        /// member. Control already defines Enabled, so the control's member is exposed under this
        /// other name, and the exception strings use CtlEnabled, the name callers see.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030031)]
        public virtual bool CtlEnabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CtlEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the control's own enabled state, not Control.Enabled of this host.
                return this.ocx.Enabled;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("CtlEnabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Enabled = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030030)]
        public virtual bool EnableEffects
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("EnableEffects", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EnableEffects;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("EnableEffects", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.EnableEffects = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803002F)]
        public virtual bool Fade
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Fade", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Fade;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Fade", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Fade = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged; 0 passes through as 0.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803002E)]
        public virtual int FadeDelay
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("FadeDelay", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FadeDelay;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("FadeDelay", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FadeDelay = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803002D)]
        public virtual string GroupName
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("GroupName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.GroupName;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("GroupName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.GroupName = value;
            }
        }


        /// <summary>
        /// IconEffectsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803002C)]
        public virtual SonicClickProButton.IconEffectsSC IconEffect
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconEffect", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconEffect;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconEffect", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconEffect = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803002B)]
        public virtual SonicClickProButton.PicLoadOptionsSC IconLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconLoad = value;
            }
        }


        /// <summary>
        /// IconPositionsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803002A)]
        public virtual SonicClickProButton.IconPositionsSC IconPos
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconPos", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconPos;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconPos", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconPos = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030029)]
        public virtual int IconPosX
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconPosX", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconPosX;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconPosX", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconPosX = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030028)]
        public virtual int IconPosY
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconPosY", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconPosY;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconPosY", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconPosY = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030027)]
        public virtual bool IconShow
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconShow", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconShow;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconShow", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconShow = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged, with no bounds check.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030026)]
        public virtual int IconSize
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IconSize;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IconSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IconSize = value;
            }
        }


        /// <summary>
        /// Mask color; only RGB survives the conversion.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030025)]
        [ComAliasName("System.UInt32")]
        public virtual Color MaskColor
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MaskColor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetColorFromOleColor(this.ocx.MaskColor);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MaskColor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MaskColor = AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// ModesSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030024)]
        public virtual SonicClickProButton.ModesSC Mode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Mode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Mode = value;
            }
        }


        /// <summary>
        /// ModesSymbolsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030023)]
        public virtual SonicClickProButton.ModesSymbolsSC ModeSymbol
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ModeSymbol", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ModeSymbol;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ModeSymbol", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ModeSymbol = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030022)]
        public virtual int ModeValue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ModeValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ModeValue;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ModeValue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ModeValue = value;
            }
        }


        /// <summary>
        /// Only picture property: reads use AxHost.GetPictureFromIPicture to produce a
        /// System.Drawing.Image, and writes use GetIPictureFromPicture, cast to stdole.StdPicture
        /// to fit the interface member's type.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030021)]
        [ComAliasName("stdole.StdPicture")]
        public virtual Image MouseIcon
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MouseIcon", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return AxHost.GetPictureFromIPicture(this.ocx.MouseIcon);
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MouseIcon", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // If the object from GetIPictureFromPicture cannot be cast to StdPicture,
                // InvalidCastException is thrown before the control is touched.
                this.ocx.MouseIcon = (StdPicture)AxHost.GetIPictureFromPicture(value);
            }
        }

        /// <summary>
        /// A short, unlike the int properties, because the interface member is declared that way;
        /// the value is forwarded without mapping.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030020)]
        public virtual short OLEDragMode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("OLEDragMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OLEDragMode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("OLEDragMode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OLEDragMode = value;
            }
        }


        /// <summary>
        /// Short forwarded unchanged, like OLEDragMode.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803001F)]
        public virtual short OLEDropMode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("OLEDropMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OLEDropMode;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("OLEDropMode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.OLEDropMode = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803001E)]
        public virtual SonicClickProButton.PicLoadOptionsSC PicDownLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicDownLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PicDownLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicDownLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PicDownLoad = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803001D)]
        public virtual SonicClickProButton.PicLoadOptionsSC PicNormalLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicNormalLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PicNormalLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicNormalLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PicNormalLoad = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803001C)]
        public virtual SonicClickProButton.PicLoadOptionsSC PicOverLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicOverLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PicOverLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicOverLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PicOverLoad = value;
            }
        }


        /// <summary>
        /// PicUseSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803001B)]
        public virtual SonicClickProButton.PicUseSC PicUse
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicUse", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PicUse;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicUse", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PicUse = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803001A)]
        public virtual bool PicQualityHigh
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicQualityHigh", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PicQualityHigh;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PicQualityHigh", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PicQualityHigh = value;
            }
        }


        /// <summary>
        /// Read-only: there is no setter, and Browsable(false) also hides it from the property
        /// grid, unlike the rest of the public set.
        /// </summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030019)]
        public virtual string RegistrationCode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RegistrationCode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RegistrationCode;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030018)]
        public virtual int RoundHeight
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RoundHeight", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RoundHeight;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RoundHeight", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RoundHeight = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged; RoundWidth and RoundHeight are not recalculated here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030017)]
        public virtual bool RoundSizeAuto
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RoundSizeAuto", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RoundSizeAuto;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RoundSizeAuto", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RoundSizeAuto = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030016)]
        public virtual int RoundWidth
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RoundWidth", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RoundWidth;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("RoundWidth", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RoundWidth = value;
            }
        }


        /// <summary>
        /// Its type, SettingsSS, comes from the interop assembly like the enum types and is
        /// forwarded unchanged in both directions.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030015)]
        public virtual SonicClickProButton.SettingsSS Settings
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Settings", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Settings;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Settings", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Settings = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged; no file is opened by the wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030014)]
        public virtual string SettingsFile
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SettingsFile", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SettingsFile;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SettingsFile", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SettingsFile = value;
            }
        }


        /// <summary>
        /// FocusStylesSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030013)]
        public virtual SonicClickProButton.FocusStylesSC ShowFocus
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ShowFocus", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowFocus;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ShowFocus", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowFocus = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030012)]
        public virtual bool Sound
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Sound", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Sound;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Sound", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Sound = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030011)]
        public virtual SonicClickProButton.SoundEffectSC SoundClick
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundClick", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundClick;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundClick", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundClick = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030010)]
        public virtual string SoundCustom1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundCustom1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundCustom1;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundCustom1", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundCustom1 = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged, separate from SoundCustom1.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803000F)]
        public virtual string SoundCustom2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundCustom2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundCustom2;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundCustom2", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundCustom2 = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803000E)]
        public virtual SonicClickProButton.SoundEffectSC SoundDown
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundDown", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundDown;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundDown", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundDown = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803000D)]
        public virtual SonicClickProButton.SoundEffectSC SoundIn
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundIn", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundIn;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundIn", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundIn = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803000C)]
        public virtual SonicClickProButton.SoundEffectSC SoundOut
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundOut", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundOut;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundOut", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundOut = value;
            }
        }


        /// <summary>
        /// SoundEffectSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803000B)]
        public virtual SonicClickProButton.SoundEffectSC SoundUp
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundUp", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SoundUp;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SoundUp", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SoundUp = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x6803000A)]
        public virtual bool Texture
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Texture", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Texture;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Texture", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Texture = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030009)]
        public virtual int TextureAlpha
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TextureAlpha", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TextureAlpha;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TextureAlpha", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TextureAlpha = value;
            }
        }


        /// <summary>
        /// PicLoadOptionsSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030008)]
        public virtual SonicClickProButton.PicLoadOptionsSC TextureImageLoad
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TextureImageLoad", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TextureImageLoad;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TextureImageLoad", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TextureImageLoad = value;
            }
        }


        /// <summary>
        /// TextureTypeSC forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030007)]
        public virtual SonicClickProButton.TextureTypeSC TextureType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TextureType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TextureType;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TextureType", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TextureType = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030006)]
        public virtual bool Tint
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Tint", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Tint;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Tint", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Tint = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030005)]
        public virtual int TintBright
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TintBright", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TintBright;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TintBright", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TintBright = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030004)]
        public virtual int TintHue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TintHue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TintHue;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TintHue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TintHue = value;
            }
        }


        /// <summary>
        /// Integer forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030003)]
        public virtual int TintSaturation
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TintSaturation", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TintSaturation;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TintSaturation", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TintSaturation = value;
            }
        }


        /// <summary>
        /// String forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030002)]
        public virtual string ToolTip
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ToolTip", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ToolTip;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ToolTip", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ToolTip = value;
            }
        }


        /// <summary>
        /// Boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030001)]
        public virtual bool UpMotion
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UpMotion", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UpMotion;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UpMotion", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UpMotion = value;
            }
        }


        /// <summary>
        /// Last property, DispId 0x68030000; a boolean forwarded unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(0x68030000)]
        public virtual bool UserDrag
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UserDrag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserDrag;
            }
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UserDrag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.UserDrag = value;
            }
        }

        // Events
        public event __SonicClickPro_OLEStartDragEventHandler OLEStartDrag;
        /// <summary>
        /// These events are invoked only by the matching RaiseOn methods at the end of the class;
        /// declaring a handler here does nothing until a notification comes in through the sink set
        /// up by CreateSink.
        /// </summary>
        public event __SonicClickPro_OLESetDataEventHandler OLESetData;
        public event __SonicClickPro_OLEGiveFeedbackEventHandler OLEGiveFeedback;
        public event __SonicClickPro_OLEDragOverEventHandler OLEDragOver;
        public event __SonicClickPro_OLEDragDropEventHandler OLEDragDrop;
        public event __SonicClickPro_OLECompleteDragEventHandler OLECompleteDrag;
        public event __SonicClickPro_DrawAfterFinalRenderEventHandler DrawAfterFinalRender;
        public event __SonicClickPro_DrawBeforeFinalRenderEventHandler DrawBeforeFinalRender;
        public event __SonicClickPro_DrawAfterIconEventHandler DrawAfterIcon;
        public event __SonicClickPro_DrawBeforeIconEventHandler DrawBeforeIcon;
        public event __SonicClickPro_DrawBeforeBorderEventHandler DrawBeforeBorder;
        public event __SonicClickPro_BeforeDrawEventHandler BeforeDraw;
        /// <summary>
        /// Names ending in Event (MouseWheelEvent, MouseUpEvent, KeyDownEvent, ClickEvent and
        /// others) keep these apart from Control's own MouseUp, KeyDown and Click events, which use
        /// different handler types. ClickEvent is also the DefaultEvent named on the class.
        /// </summary>
        public event __SonicClickPro_MouseWheelEventHandler MouseWheelEvent;
        /// <summary>
        /// Events typed as plain EventHandler carry no control-specific data; their RaiseOn methods
        /// pass on whatever EventArgs they are given.
        /// </summary>
        public event EventHandler MiddleDblClick;
        public event EventHandler MiddleClick;
        public event EventHandler RightDblClick;
        public event EventHandler RightClick;
        public event __SonicClickPro_ArrowMouseUpEventHandler ArrowMouseUp;
        public event __SonicClickPro_ArrowMouseDownEventHandler ArrowMouseDown;
        public event EventHandler MouseOut;
        public event EventHandler MouseIn;
        public event __SonicClickPro_MouseUpEventHandler MouseUpEvent;
        public event __SonicClickPro_MouseMoveEventHandler MouseMoveEvent;
        public event __SonicClickPro_MouseDownEventHandler MouseDownEvent;
        public event __SonicClickPro_KeyUpEventHandler KeyUpEvent;
        public event __SonicClickPro_KeyPressEventHandler KeyPressEvent;
        public event __SonicClickPro_KeyDownEventHandler KeyDownEvent;
        public event EventHandler DblClick;
        public event EventHandler ClickEvent;

        // Methods 

        public virtual bool LoadImageFromFile(SonicClickProButton.PicTypeSC picType)
        {
            // Overload without a file name. The COM method is called through reflection with
            // Missing.Value in the second slot, so that argument counts as not supplied.
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadImageFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            object[] args;
            // The method is looked up on the interface type, not the runtime object, so Invoke
            // dispatches through the interface. GetMethod matches by name only and throws
            // AmbiguousMatchException if the interface declares more than one LoadImageFromFile.
            Type type = typeof(SonicClickProButton._SonicClickPro);
            System.Reflection.MethodInfo methodInfo = type.GetMethod("LoadImageFromFile");
            // Argument order must match the COM signature: the PicTypeSC first, then Missing.Value
            // standing for the omitted file name.
            args = new object[] { picType, System.Reflection.Missing.Value };
            // Invoke returns object, so the bool is unboxed here. Exceptions thrown during the
            // call arrive wrapped in TargetInvocationException, unlike the direct call in the
            // two-argument overload.
            return (bool)methodInfo.Invoke(this.ocx, args);
        }


        public virtual bool LoadImageFromFile(SonicClickProButton.PicTypeSC picType, string picFile)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadImageFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Direct call with both arguments; the file name is passed exactly as given, null
            // included.
            return this.ocx.LoadImageFromFile(picType, picFile);
        }


        public virtual bool LoadImageFromStdPicture(SonicClickProButton.PicTypeSC picType, ref StdPicture objPicture)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadImageFromStdPicture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // objPicture is passed by reference, so the control can replace the caller's
            // StdPicture reference, and the caller sees that change after return.
            return this.ocx.LoadImageFromStdPicture(picType, ref objPicture);
        }


        public virtual bool LoadImageFromByteArray(SonicClickProButton.PicTypeSC picType, ref Array imgArray)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadImageFromByteArray", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // imgArray is passed by reference as a System.Array, so the caller's variable can be
            // replaced during the call.
            return this.ocx.LoadImageFromByteArray(picType, ref imgArray);
        }

        public virtual void SaveImageToByteArray(SonicClickProButton.PicTypeSC picType, ref Array imgArray)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SaveImageToByteArray", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Returns void, so the array written through the ref parameter is the only output.
            this.ocx.SaveImageToByteArray(picType, ref imgArray);
        }


        public virtual bool LoadImageByHandle(SonicClickProButton.PicTypeSC picType, int imageHandle)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadImageByHandle", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Forwards the integer handle; the wrapper does not check that it refers to a valid
            // image.
            return this.ocx.LoadImageByHandle(picType, imageHandle);
        }


        public virtual string ThemeName()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("ThemeName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // The parameterless form always asks the control for theme -1; what that number
            // selects is defined by the control.
            return this.ocx.ThemeName(-1);
        }


        public virtual string ThemeName(int themeNo)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("ThemeName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Passes the caller's theme number through unchanged.
            return this.ocx.ThemeName(themeNo);
        }


        public virtual void OLEDrag()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("OLEDrag", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Starts the control's OLE drag. Drag notifications come back through the event sink
            // as OLEStartDrag and related events, not as a return value.
            this.ocx.OLEDrag();
        }


        public virtual void CtlRefresh()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("CtlRefresh", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Calls the control's Refresh through the interface, not Control.Refresh; the Ctl
            // prefix keeps the two names apart.
            this.ocx.Refresh();
        }



        public virtual void DrawEffect()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DrawEffect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // The default overload supplies EffectsSC.z_NotSelectedEffect as the effect.
            this.ocx.DrawEffect(SonicClickProButton.EffectsSC.z_NotSelectedEffect);
        }


        public virtual void DrawEffect(SonicClickProButton.EffectsSC effectNo)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("DrawEffect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Passes the caller's effect value through unchanged.
            this.ocx.DrawEffect(effectNo);
        }


        public virtual void LoadButtonSettings()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadButtonSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Reflection with two Missing.Value entries leaves both the file name and the settings
            // argument unsupplied; any result from the call is discarded.
            object[] args;
            Type type = typeof(SonicClickProButton._SonicClickPro);
            // Matches by name only, so the interface must declare exactly one LoadButtonSettings
            // for GetMethod to succeed.
            System.Reflection.MethodInfo methodInfo = type.GetMethod("LoadButtonSettings");
            args = new object[] { System.Reflection.Missing.Value, System.Reflection.Missing.Value };
            // Failures raised during the call surface as TargetInvocationException because the
            // call goes through reflection.
            methodInfo.Invoke(this.ocx, args);
        }


        public virtual void LoadButtonSettings(string fileName, object buttonSettings)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadButtonSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Direct call with both arguments passed as given.
            this.ocx.LoadButtonSettings(fileName, buttonSettings);
        }


        public virtual Object SaveButtonSettings()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SaveButtonSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Single Missing.Value, so the file name is treated as not supplied; the result object
            // from the control is returned as is.
            object[] args;
            Type type = typeof(SonicClickProButton._SonicClickPro);
            System.Reflection.MethodInfo methodInfo = type.GetMethod("SaveButtonSettings");
            args = new object[] { System.Reflection.Missing.Value };
            // No cast: the object from Invoke is returned to the caller unchanged.
            return methodInfo.Invoke(this.ocx, args);
        }


        public virtual Object SaveButtonSettings(string fileName)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SaveButtonSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Direct call; the returned object comes straight from the control.
            return this.ocx.SaveButtonSettings(fileName);
        }


        public virtual void LoadButtonTheme()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadButtonTheme", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Like the parameterless LoadButtonSettings, both arguments are sent as Missing.Value
            // and the call's result is not used.
            object[] args;
            Type type = typeof(SonicClickProButton._SonicClickPro);
            System.Reflection.MethodInfo methodInfo = type.GetMethod("LoadButtonTheme");
            args = new object[] { System.Reflection.Missing.Value, System.Reflection.Missing.Value };
            // Through reflection, so errors reach the caller wrapped in TargetInvocationException.
            methodInfo.Invoke(this.ocx, args);
        }


        public virtual void LoadButtonTheme(string fileName, string themeString)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("LoadButtonTheme", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Direct call; both strings pass through unchanged.
            this.ocx.LoadButtonTheme(fileName, themeString);
        }


        public virtual string SaveButtonTheme()
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SaveButtonTheme", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // The file name is sent as Missing.Value, and the result of the call is cast to
            // string.
            object[] args;
            Type type = typeof(SonicClickProButton._SonicClickPro);
            System.Reflection.MethodInfo methodInfo = type.GetMethod("SaveButtonTheme");
            args = new object[] { System.Reflection.Missing.Value };
            // A null result passes through the string cast as null; any other non-string result
            // would throw InvalidCastException.
            return (string)methodInfo.Invoke(this.ocx, args);
        }


        public virtual string SaveButtonTheme(string fileName)
        {
            if (this.ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SaveButtonTheme", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // Direct call returning the control's string unchanged.
            return this.ocx.SaveButtonTheme(fileName);
        }


        /// <summary>
        /// Connects the control's event interface to the managed event wrapper.
        /// </summary>
        protected override void CreateSink()
        {
            // Create an instance of the Event-handler wrapper.
            try
            {
                // Creates the receiver, which is given this host, then ConnectionPointCookie
                // subscribes it to the control's __SonicClickPro event interface through this.ocx,
                // so ocx must already be attached. If either step throws, the catch leaves the
                // host without an event connection: properties and methods still work, but none of
                // the events above fire.
                this.eventMulticaster = new AxSonicClickProEventMulticaster(this);
                //Create a connection between the incoming event interface and our event handler
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, 
                                                               typeof(SonicClickProButton.__SonicClickPro));

            }
            catch (Exception)
            {
            }
        }


        /// <summary>
        /// Disconnects the event connection.
        /// </summary>
        protected override void DetachSink()
        {
            // Cleanup point connection in managed wrapper.
            try
            {
                // Ends the subscription from CreateSink. If CreateSink failed and cookie is null,
                // the resulting exception is caught so teardown carries on.
                this.cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }


        /// <summary>
        /// Queries the ActiveX control for its interface.
        /// </summary>
        protected override void AttachInterfaces()
        {
            // Runs when AxHost has the ActiveX object available; this is the only place ocx is
            // assigned.
            try
            {
                // GetOcx returns the underlying ActiveX object, and the cast gives typed access to
                // it. If the cast fails, the catch leaves ocx null, so every later property or
                // method call throws InvalidActiveXStateException instead.
                this.ocx = (SonicClickProButton._SonicClickPro)this.GetOcx();
            }
            catch (Exception)
            {
            }
        }


        /// <summary>
        /// Internal entry points for the events above; CreateSink passes this host to the
        /// AxSonicClickProEventMulticaster it creates. Each method checks for handlers and does
        /// nothing when none are attached.
        /// </summary>
        internal void RaiseOnOLEStartDrag(object sender, __SonicClickPro_OLEStartDragEvent e)
        {
            // Passes the sender and arguments on unchanged to the OLEStartDrag handlers.
            if (this.OLEStartDrag != null) this.OLEStartDrag(sender, e);
        }


        internal void RaiseOnOLESetData(object sender, __SonicClickPro_OLESetDataEvent e)
        {
            // Raises OLESetData with the given arguments; nothing is raised when no handler is
            // attached.
            if (this.OLESetData != null) this.OLESetData(sender, e);
        }


        internal void RaiseOnOLEGiveFeedback(object sender, __SonicClickPro_OLEGiveFeedbackEvent e)
        {
            // Same pattern for OLEGiveFeedback.
            if (this.OLEGiveFeedback != null) this.OLEGiveFeedback(sender, e);
        }


        internal void RaiseOnOLEDragOver(object sender, __SonicClickPro_OLEDragOverEvent e)
        {
            // Same pattern for OLEDragOver.
            if (this.OLEDragOver != null) this.OLEDragOver(sender, e);
        }


        internal void RaiseOnOLEDragDrop(object sender, __SonicClickPro_OLEDragDropEvent e)
        {
            // Same pattern for OLEDragDrop.
            if (this.OLEDragDrop != null) this.OLEDragDrop(sender, e);
        }


        internal void RaiseOnOLECompleteDrag(object sender, __SonicClickPro_OLECompleteDragEvent e)
        {
            // Last of the OLE drag events; skipped when OLECompleteDrag has no handler.
            if (this.OLECompleteDrag != null) this.OLECompleteDrag(sender, e);
        }


        internal void RaiseOnDrawAfterFinalRender(object sender, __SonicClickPro_DrawAfterFinalRenderEvent e)
        {
            // Raises DrawAfterFinalRender with the arguments unchanged.
            if (this.DrawAfterFinalRender != null) this.DrawAfterFinalRender(sender, e);
        }

        internal void RaiseOnDrawBeforeFinalRender(object sender, __SonicClickPro_DrawBeforeFinalRenderEvent e)
        {
            // Raises DrawBeforeFinalRender with the arguments unchanged.
            if (this.DrawBeforeFinalRender != null) this.DrawBeforeFinalRender(sender, e);
        }


        internal void RaiseOnDrawAfterIcon(object sender, __SonicClickPro_DrawAfterIconEvent e)
        {
            // Raises DrawAfterIcon; skipped with no handler.
            if (this.DrawAfterIcon != null) this.DrawAfterIcon(sender, e);
        }


        internal void RaiseOnDrawBeforeIcon(object sender, __SonicClickPro_DrawBeforeIconEvent e)
        {
            // Raises DrawBeforeIcon; skipped with no handler.
            if (this.DrawBeforeIcon != null) this.DrawBeforeIcon(sender, e);
        }


        internal void RaiseOnDrawBeforeBorder(object sender, __SonicClickPro_DrawBeforeBorderEvent e)
        {
            // Raises DrawBeforeBorder; skipped with no handler.
            if (this.DrawBeforeBorder != null) this.DrawBeforeBorder(sender, e);
        }


        internal void RaiseOnBeforeDraw(object sender, __SonicClickPro_BeforeDrawEvent e)
        {
            // Raises BeforeDraw with the given sender and arguments.
            if (this.BeforeDraw != null) this.BeforeDraw(sender, e);
        }


        internal void RaiseOnMouseWheelEvent(object sender, __SonicClickPro_MouseWheelEvent e)
        {
            // Raises MouseWheelEvent, named apart from Control's own mouse wheel event.
            if (this.MouseWheelEvent != null) this.MouseWheelEvent(sender, e);
        }


        internal void RaiseOnMiddleDblClick(object sender, EventArgs e)
        {
            // Plain EventArgs passed through to MiddleDblClick handlers.
            if (this.MiddleDblClick != null) this.MiddleDblClick(sender, e);
        }

        internal void RaiseOnMiddleClick(object sender, EventArgs e)
        {
            // Plain EventArgs passed through to MiddleClick handlers.
            if (this.MiddleClick != null) this.MiddleClick(sender, e);
        }

        internal void RaiseOnRightDblClick(object sender, EventArgs e)
        {
            // Plain EventArgs passed through to RightDblClick handlers.
            if (this.RightDblClick != null) this.RightDblClick(sender, e);
        }


        internal void RaiseOnRightClick(object sender, EventArgs e)
        {
            // Plain EventArgs passed through to RightClick handlers.
            if (this.RightClick != null) this.RightClick(sender, e);
        }


        internal void RaiseOnArrowMouseUp(object sender, __SonicClickPro_ArrowMouseUpEvent e)
        {
            // Raises ArrowMouseUp with its event-specific arguments.
            if (this.ArrowMouseUp != null) this.ArrowMouseUp(sender, e);
        }


        internal void RaiseOnArrowMouseDown(object sender, __SonicClickPro_ArrowMouseDownEvent e)
        {
            // Raises ArrowMouseDown with its event-specific arguments.
            if (this.ArrowMouseDown != null) this.ArrowMouseDown(sender, e);
        }


        internal void RaiseOnMouseOut(object sender, EventArgs e)
        {
            // Raises MouseOut; plain EventArgs.
            if (this.MouseOut != null) this.MouseOut(sender, e);
        }


        internal void RaiseOnMouseIn(object sender, EventArgs e)
        {
            // Raises MouseIn; plain EventArgs.
            if (this.MouseIn != null) this.MouseIn(sender, e);
        }


        internal void RaiseOnMouseUpEvent(object sender, __SonicClickPro_MouseUpEvent e)
        {
            // Raises MouseUpEvent, not Control.MouseUp.
            if (this.MouseUpEvent != null) this.MouseUpEvent(sender, e);
        }


        internal void RaiseOnMouseMoveEvent(object sender, __SonicClickPro_MouseMoveEvent e)
        {
            // Raises MouseMoveEvent, not Control.MouseMove.
            if (this.MouseMoveEvent != null) this.MouseMoveEvent(sender, e);
        }


        internal void RaiseOnMouseDownEvent(object sender, __SonicClickPro_MouseDownEvent e)
        {
            // Raises MouseDownEvent, not Control.MouseDown.
            if (this.MouseDownEvent != null) this.MouseDownEvent(sender, e);
        }


        internal void RaiseOnKeyUpEvent(object sender, __SonicClickPro_KeyUpEvent e)
        {
            // Raises KeyUpEvent, not Control.KeyUp.
            if (this.KeyUpEvent != null) this.KeyUpEvent(sender, e);
        }


        internal void RaiseOnKeyPressEvent(object sender, __SonicClickPro_KeyPressEvent e)
        {
            // Raises KeyPressEvent, not Control.KeyPress.
            if (this.KeyPressEvent != null) this.KeyPressEvent(sender, e);
        }


        internal void RaiseOnKeyDownEvent(object sender, __SonicClickPro_KeyDownEvent e)
        {
            // Raises KeyDownEvent, not Control.KeyDown.
            if (this.KeyDownEvent != null) this.KeyDownEvent(sender, e);
        }


        internal void RaiseOnDblClick(object sender, EventArgs e)
        {
            // Raises DblClick with plain EventArgs.
            if (this.DblClick != null) this.DblClick(sender, e);
        }


        internal void RaiseOnClickEvent(object sender, EventArgs e)
        {
            // Raises ClickEvent, the class's DefaultEvent; skipped when no handler is attached.
            if (this.ClickEvent != null) this.ClickEvent(sender, e);
        }
    }


    #pragma warning restore CS0067
    #pragma warning restore CS0169
    #pragma warning restore CS1591
}
