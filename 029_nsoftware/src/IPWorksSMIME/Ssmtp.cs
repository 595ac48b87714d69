/*
 * Wraps one internal core object, obj, as a Windows Forms component. Every property and method
 * forwards to obj, and obj's callbacks arrive at the explicit interface methods that raise the
 * .NET events. The constructor first writes starting values into obj and then settles licensing,
 * either at once or later through rtk_pass on the first public method call. Core failures of type
 * core.ipm80p are rethrown as IPWorksSMIMESsmtpException. Exceptions thrown by event handlers are
 * wrapped, reported through OnError and handed back to obj. When InvokeThrough holds a control,
 * events are marshalled to its thread, and Dispose releases any design-time license before obj.
 */
using System;
using System.ComponentModel;
using System.Collections;
using System.Windows.Forms;
using System.ComponentModel.Design;
using System.Drawing.Design;
using System.IO;
using nsoftware.core;

namespace nsoftware.IPWorksSMIME {
	/// <summary>
	/// LicenseManager.Validate in the constructor consults the provider type named here.
	/// DefaultEvent makes OnTransfer the event a designer opens by default.
	/// </summary>
	[LicenseProvider(typeof(SsmtpExtraValues))]
	[DefaultEvent("OnTransfer")]
	public class Ssmtp : System.ComponentModel.Component, core.ipm80fp {
		//runtime license
		private static readonly object licenseManagerLock = new object();
		/// <summary>
		/// Created once in the constructor, used by every member afterwards and never replaced;
		/// MyDispose disposes it.
		/// </summary>
		internal core.ipm80ih obj;
		/// <summary>
		/// Runtime key passed to the constructor, assigned through RuntimeLicense, or cached by the
		/// RuntimeLicense getter; null while none is known.
		/// </summary>
		private string rtk;
		/// <summary>
		/// License returned by LicenseManager.Validate on the design-time path; it stays null on
		/// every other path, and only MyDispose releases it.
		/// </summary>
		private License lob = null;
		private static object GetHttpContextBase() {
			return null;
		}

		/// <summary>
		/// Turns any exception from GetHttpContextBase into null, so evaluating the constructor's
		/// license branch condition cannot throw from here.
		/// </summary>
		private static object GetHttpContext() {
			try { return GetHttpContextBase(); } catch { return null; }
		}

		//default constructor
		public Ssmtp()
			: this(null, null)
		{
		}

		//runtime licensing constructor
		public Ssmtp ( string rtk )
			: this(null, rtk)
		{
		}

		//Component constructor
		public Ssmtp ( System.ComponentModel.IContainer container )
			: this(container, null)
		{
		}

		/// <summary>
		/// Becomes true once licensing is settled for this instance. While it is false, each public
		/// method runs the runtime-key call once before its own work.
		/// </summary>
		bool rtk_pass = false;
		//constructor that allows the setting of the runtime license
		public Ssmtp ( IContainer container,
			string rtk )
		{
			
			// Adding the component to a container lets the container dispose it together with its
			// other members, which reaches Dispose(bool) below.
			if (container != null) {
				container.Add(this);
			}

			// Only core.ipm80p is caught, and it is swallowed, so construction still goes on to
			// the licensing steps; any other exception type escapes the constructor.
			try {
				obj = new core.ipm80ih(this, this);
				// Each call below uses the same obj member that a public property setter uses. For
				// example, b("3DES") is the EncryptingAlgorithm setter, a("SHA1") the
				// SigningAlgorithm setter and bi(60) the Timeout setter, so these three start at
				// the values their DefaultValue attributes declare.
				obj.cb(0);
				obj.m("");
				obj.aa("");
				obj.ae("");
				obj.b("3DES");
				obj.s("");
				obj.o(0);
				// The bool overloads b(true) and a(false) are the IncludeCertificate and
				// IncludeChain setters, distinct from the string overloads b and a used for the
				// two algorithm names.
				obj.b(true);
				obj.a(false);
				obj.q("");
				obj.d("");
				// The integer calls cb, o, i and j are the setters that AuthMechanism, Importance,
				// Priority and Sensitivity reach by casting their enum to int.
				obj.i(0);
				obj.af("");
				obj.u("");
				obj.w("");
				obj.t("");
				obj.j(0);
				obj.a("SHA1");
				obj.ah("");
				obj.bi(60);
			}
			catch (core.ipm80p e) {
				
			}


			// Only process development license checking if no explicit license was passed in
			if ( core.ipm80h5.a() ) {
				// When this test passes, no key is checked here or later, because every method
				// then finds rtk_pass already true.
				rtk_pass = true;
			}
			else {
				// With an explicit key, the key is stored so the RuntimeLicense getter returns it,
				// and it is checked immediately. Later method calls therefore skip their own
				// check.
				if (rtk != null) {
					this.rtk = rtk;
					core.ipm80bn.a(23, typeof(Ssmtp), rtk);
					rtk_pass = true;
				}
				else if (GetHttpContext() == null || LicenseManager.CurrentContext.UsageMode != LicenseUsageMode.Runtime) {
					// LicenseManager.Validate throws LicenseException when no license can be
					// granted, which fails construction. On success the license is kept in lob,
					// and rtk_pass stays false, so the first method call still runs the
					// runtime-key check with rtk null.
					lob = LicenseManager.Validate(typeof(Ssmtp), this);
				}
				else {
					// LicenseManager.CurrentContext is process-wide, so locking on
					// typeof(LicenseManager) keeps two instances from swapping the context at the
					// same time.
					lock (typeof(LicenseManager)) {
						// Validate the runtime key by temporarily setting a fake context
						LicenseContext oldContext = LicenseManager.CurrentContext;
						try {
							LicenseManager.CurrentContext = new core.ipm80go();
							// LockContext blocks any other change to CurrentContext until
							// UnlockContext is called with the same key object, so the substitute
							// context stays in place for the Validate call.
							LicenseManager.LockContext(licenseManagerLock);
							// The result is not stored, so lob stays null, and the catch below
							// discards any failure. This branch never fails construction and
							// leaves rtk_pass false.
							LicenseManager.Validate(typeof(Ssmtp), this);
						}
						catch (Exception) {
									// ignore exceptions
						}
						finally {
							// Unlocking must come first, because CurrentContext cannot be assigned
							// while it is locked. Swapping these two lines would make the restore
							// throw inside finally.
							LicenseManager.UnlockContext(licenseManagerLock);
							LicenseManager.CurrentContext = oldContext;
						}
					}
				}
			}
		}
		
		/// <summary>
		/// lob is set to null after disposal, so a second Dispose does not release it again.
		/// obj.Dispose runs on every call.
		/// </summary>
		private void MyDispose()
		{
			// cleanup licensing, if any is in use
			if (lob != null)
			{
				lob.Dispose();
				lob = null;
			}
			// cleanup our internal object
			obj.Dispose();
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[Description("Runtime license key (derived automatically from the development license).")]
		[DefaultValue("")]
		[Category("SSMTP")]
		[Browsable(false)]
		public string RuntimeLicense {
			get {
				// Example: a key "K" given to the constructor or setter is returned here as is,
				// without any core call.
				if ( ! ((rtk == null) || (rtk.Length <= 0)) ) return rtk;  // only return explicitly set keys
				try {
					int rck = 0;
					// The ref overload also fills rck, which is not read afterwards. The result is
					// cached in rtk, so later reads return it through the first test; an empty or
					// null result keeps the lookup running on each read.
					rtk = core.ipm80bn.a(23, typeof(Ssmtp), ref rck);
				}
				catch (Exception) {
					// ignore any errors while trying to get the runtime key
				}
				// After a failed lookup, rtk keeps its prior null or empty value, and callers get
				// "" rather than null.
				return (rtk == null) ? "" : rtk;
			}
			set {
				// Null or "" leaves rtk unchanged. The value "-" first passes the length test and
				// is then cleared to null, so the next read looks the key up again. rtk_pass is
				// not touched, so a new key only matters if no method has run the license check
				// yet.
				if ( value != null && value.Length > 0 ) rtk = value;
				if ( value == "-"  ) rtk = null;
			}
		}

		// Called when object is explicitly disposed in code
		protected override void Dispose(bool disposing)
		{
			// MyDispose runs for both disposing true and false. The finally guarantees
			// base.Dispose even if releasing obj throws, and that exception still propagates.
			try
			{
				MyDispose();
			}
			finally
			{
				base.Dispose(disposing);
			}
		}
		[DefaultValueAttribute("IP*Works! S/MIME V8 - www.component-vendor.example")]
		[ParenthesizePropertyName(true)]
		[EditorAttribute(typeof(AboutSsmtpTypeEditor), typeof(UITypeEditor))]
		[Description("Information about the component. Click to visit the product web page.")]
		public string About {
			// The getter always returns the same fixed text, which differs from the declared
			// DefaultValue.
			get { return "IP*Works! S/MIME V8 [Build 3933]"; }
			// Assigned values are discarded, so the property is read-only in effect while still
			// editable in a property grid.
			set {}
		}

		#region Events
		/// <summary>
		/// Each event below is raised only by its matching core.ipm80ds method further down. That
		/// method builds no event arguments when no handler is attached.
		/// </summary>
		[Description("Fired to indicate changes in connection state.")]
		public event OnConnectionStatusHandler OnConnectionStatus;
		public delegate void OnConnectionStatusHandler(object sender, SsmtpConnectionStatusEventArgs e);

		[Description("Fired when the message text completes transferring.")]
		public event OnEndTransferHandler OnEndTransfer;
		public delegate void OnEndTransferHandler(object sender, SsmtpEndTransferEventArgs e);

		[Description("Information about errors during data delivery.")]
		public event OnErrorHandler OnError;
		public delegate void OnErrorHandler(object sender, SsmtpErrorEventArgs e);

		[Description("Fired for every email address returned by the server when the Expand method is called.")]
		public event OnExpandHandler OnExpand;
		public delegate void OnExpandHandler(object sender, SsmtpExpandEventArgs e);

		[Description("Traces the commands sent to the mail server, and the respective replies.")]
		public event OnPITrailHandler OnPITrail;
		public delegate void OnPITrailHandler(object sender, SsmtpPITrailEventArgs e);

		[Description("Fired when the message text starts transferring.")]
		public event OnStartTransferHandler OnStartTransfer;
		public delegate void OnStartTransferHandler(object sender, SsmtpStartTransferEventArgs e);

		[Description("Fired while the message text gets transferred to MailServer.")]
		public event OnTransferHandler OnTransfer;
		public delegate void OnTransferHandler(object sender, SsmtpTransferEventArgs e);

		#endregion
		
		#region Properties
		/// <summary>
		/// While this is null, or the control reports InvokeRequired false, handlers run on
		/// whatever thread called the interface method.
		/// </summary>
		private Control invoker = null;

		[DefaultValueAttribute(null)]
		[Browsable(true)]
		[Description("If set to a valid Control, all event calls are synchronized through it.")]
		public Control InvokeThrough {
			get { return invoker; }
			set { invoker = value;}
		}
		
		[Browsable(false)]
		[Description("Gets or sets an object that can be used to synchronize access to this component.")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public object SyncRoot {
			// Both accessors go straight to obj, the setter through its core.ipm80h5 view.
			get { return obj.dw(); }
			set { ((nsoftware.core.ipm80h5)obj).f(value); }
		}
		
		/// <summary>
		/// This method is the pattern every event method repeats. It copies the callback arguments
		/// into a fresh EventArgs and raises the event directly or through the invoker, then
		/// funnels any handler exception into OnError and back to obj.
		/// </summary>
		void core.ipm80ds.a(string connectionEvent, int statusCode, string description) {
			if (OnConnectionStatus != null) {
				SsmtpConnectionStatusEventArgs e = new SsmtpConnectionStatusEventArgs();
				e._ConnectionEvent = connectionEvent;
				e._StatusCode = statusCode;
				e._Description = description;
				try {
					// BeginInvoke queues the handler on the control's thread. The loop polls
					// IsCompleted, calling core.ipm80gg.a(this, 10) between checks, and EndInvoke
					// then rethrows any handler exception into the catch below. lock(this) keeps
					// marshalled events of this instance from overlapping.
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnConnectionStatus, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnConnectionStatus(this, e);
				}
				catch (Exception oEx) {
					// Example: a handler throwing an exception with message "boom" becomes a
					// core.ipm80p with code -1 and message "External application error: boom".
					// OnError is raised directly, not through the invoker, and the wrapped
					// exception then goes to obj through the ipm80h5 view.
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					if (OnError != null) {
					SsmtpErrorEventArgs oErE = new SsmtpErrorEventArgs();
					oErE._ErrorCode = oFwEx.a();
					oErE._Description = oFwEx.b();
					OnError(this, oErE);
				}
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// Same dispatch pattern as above, carrying only the transfer direction.
		/// </summary>
		void core.ipm80ds.b(int direction) {
			if (OnEndTransfer != null) {
				SsmtpEndTransferEventArgs e = new SsmtpEndTransferEventArgs();
				e._Direction = direction;
				try {
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnEndTransfer, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnEndTransfer(this, e);
				}
				catch (Exception oEx) {
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					if (OnError != null) {
					SsmtpErrorEventArgs oErE = new SsmtpErrorEventArgs();
					oErE._ErrorCode = oFwEx.a();
					oErE._Description = oFwEx.b();
					OnError(this, oErE);
				}
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// The catch does not raise OnError again, so a throwing error handler cannot re-enter
		/// itself. Its exception only goes to obj.
		/// </summary>
		void core.ipm80ds.b(int errorCode, string description) {
			if (OnError != null) {
				SsmtpErrorEventArgs e = new SsmtpErrorEventArgs();
				e._ErrorCode = errorCode;
				e._Description = description;
				try {
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnError, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnError(this, e);
				}
				catch (Exception oEx) {
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// Same dispatch pattern, carrying one address per call, so each address arrives as its own
		/// event.
		/// </summary>
		void core.ipm80ds.a(string address) {
			if (OnExpand != null) {
				SsmtpExpandEventArgs e = new SsmtpExpandEventArgs();
				e._Address = address;
				try {
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnExpand, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnExpand(this, e);
				}
				catch (Exception oEx) {
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					if (OnError != null) {
					SsmtpErrorEventArgs oErE = new SsmtpErrorEventArgs();
					oErE._ErrorCode = oFwEx.a();
					oErE._Description = oFwEx.b();
					OnError(this, oErE);
				}
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// Same dispatch pattern, carrying a direction and the message text.
		/// </summary>
		void core.ipm80ds.a(int direction, string message) {
			if (OnPITrail != null) {
				SsmtpPITrailEventArgs e = new SsmtpPITrailEventArgs();
				e._Direction = direction;
				e._Message = message;
				try {
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnPITrail, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnPITrail(this, e);
				}
				catch (Exception oEx) {
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					if (OnError != null) {
					SsmtpErrorEventArgs oErE = new SsmtpErrorEventArgs();
					oErE._ErrorCode = oFwEx.a();
					oErE._Description = oFwEx.b();
					OnError(this, oErE);
				}
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// Same dispatch pattern, carrying only the direction, as in the end-of-transfer method.
		/// </summary>
		void core.ipm80ds.a(int direction) {
			if (OnStartTransfer != null) {
				SsmtpStartTransferEventArgs e = new SsmtpStartTransferEventArgs();
				e._Direction = direction;
				try {
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnStartTransfer, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnStartTransfer(this, e);
				}
				catch (Exception oEx) {
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					if (OnError != null) {
					SsmtpErrorEventArgs oErE = new SsmtpErrorEventArgs();
					oErE._ErrorCode = oFwEx.a();
					oErE._Description = oFwEx.b();
					OnError(this, oErE);
				}
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// Same dispatch pattern. The byte count is a long, so counts above int range pass through
		/// unchanged, alongside the percentage.
		/// </summary>
		void core.ipm80ds.a(int direction, long bytesTransferred, int percentDone) {
			if (OnTransfer != null) {
				SsmtpTransferEventArgs e = new SsmtpTransferEventArgs();
				e._Direction = direction;
				e._BytesTransferred = bytesTransferred;
				e._PercentDone = percentDone;
				try {
					if (invoker != null && invoker.InvokeRequired) {
						lock(this) {
							IAsyncResult ar = invoker.BeginInvoke(OnTransfer, new object[] {this, e});
							while (!ar.IsCompleted) { core.ipm80gg.a(this, 10); }
							invoker.EndInvoke(ar);
						}
					}
					else
						OnTransfer(this, e);
				}
				catch (Exception oEx) {
					core.ipm80p oFwEx = new core.ipm80p(oEx, -1, "External application error: " + oEx.Message);
					if (OnError != null) {
					SsmtpErrorEventArgs oErE = new SsmtpErrorEventArgs();
					oErE._ErrorCode = oFwEx.a();
					oErE._Description = oFwEx.b();
					OnError(this, oErE);
				}
					((core.ipm80h5)obj).d(oFwEx);
				}
			}
		}
		
		/// <summary>
		/// Each read wraps obj.e() in a new Certificate, or returns null when obj holds none.
		/// Assigning null passes null to obj.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[Category("SSMTP")]
		[Browsable(true)]
		[Description("The current selected certificate.")]
		[Editor(typeof(CertificateUITypeEditor), typeof(UITypeEditor))]
		public Certificate Certificate {
			get {
				core.ipm80d3 retval = obj.e();
				return retval != null ? new Certificate(retval) : null;
			}
			set {
				try {
					obj.a(value != null ? value.Unwrap() : null);
				}
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}
		/// <summary>
		/// Designer serialization calls this by naming convention. It reads the getter, which
		/// builds a wrapper, and serializes only when a certificate is present.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		private bool ShouldSerializeCertificate() {
			return (this.Certificate != null);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[Category("SSMTP")]
		[Browsable(true)]
		[Description("A set of properties related to firewall access.")]
		public Firewall Firewall {
			// Like Certificate, each read builds a new wrapper or returns null. The setter goes
			// through the core.ipm80fk view.
			get {
				core.ipm80a9 retval = obj.c6();
				return retval != null ? new Firewall(retval) : null;
			}
			set {
				try {
					((core.ipm80fk)obj).a(value != null ? value.Unwrap() : null);
				}
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}
		[EditorBrowsable(EditorBrowsableState.Never)]
		private bool ShouldSerializeFirewall() {
			// Same convention: Firewall settings are serialized only while obj returns a firewall
			// object.
			return (this.Firewall != null);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)]
		[Category("SSMTP")]
		[Browsable(false)]
		[Description("Collection of RFC822-encoded headers of the message.")]
		public HeaderList MessageHeaders {
			// Each read returns a new HeaderList, so two reads never yield the same reference.
			get { return new HeaderList(obj.aw(), true); }
		}
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[Category("SSMTP")]
		[Browsable(true)]
		[Description("The collection of recipients of the message.")]
		public MessageRecipientList MessageRecipients {
			// There is no setter. With Content serialization, a designer writes the items of the
			// returned collection rather than replacing the property.
			get { return new MessageRecipientList(obj.y(), false); }
		}

		[Category("SSMTP")]
		[Browsable(false)]
		[Description("A switch allowing the component to use ESMTP features (SMTP extensions).")]
		[DefaultValue(true)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public bool AllowExtensions {
			// Getters throughout forward to obj without a try. Only setters convert core.ipm80p
			// into IPWorksSMIMESsmtpException, and any other exception type passes through a
			// setter unchanged.
			get {
                return obj.az(); }
			set {
				try {
					
					obj.d(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue(SsmtpAuthMechanisms.amUserPassword)]
		[Description("The authentication mechanism to be used when connecting to the mail server.")]
		[Browsable(true)]
		public SsmtpAuthMechanisms AuthMechanism {
			get {
                // The int from obj is cast without a range check, so an undefined number shows up
                // as an undefined enum value rather than an error.
                return (SsmtpAuthMechanisms) obj.b4(); }
			set {
				try {
					
					obj.cb((int) value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("A comma separated list of addresses for blind carbon copies (optional).")]
		[Browsable(true)]
		public string BCc {
			get {
                return obj.a5(); }
			set {
				try {
					
					obj.m(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("A comma separated list of addresses for carbon copies (optional).")]
		[DefaultValue("")]
		[Browsable(true)]
		public string Cc {
			get {
                return obj.aj(); }
			set {
				try {
					
					obj.aa(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("Can be used to send additional commands directly to the server.")]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string Command {
			// The getter always returns "", so a written command cannot be read back; only the
			// setter reaches obj.
			get { return ""; }
			set {
				try {
					
					obj.o(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Browsable(false)]
		[Description("Shows whether the component is connected.")]
		[DefaultValue(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public bool Connected {
			get {
                return obj.cu(); }
			// Writing goes through the core.ipm80fk view of obj, while reading uses obj directly.
			set {
				try {
					((core.ipm80fk)obj).j(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("Email address to send a delivery notification to.")]
		[Browsable(true)]
		public string DeliveryNotificationTo {
			get {
                return obj.af(); }
			set {
				try {
					
					obj.ae(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("3DES")]
		[Description("Textual description of the encrypting algorithm.")]
		[Browsable(true)]
		public string EncryptingAlgorithm {
			get {
                return obj.g(); }
			set {
				try {
					
					// Starts as "3DES" because the constructor calls this same obj member.
					obj.b(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("The email address of the sender (required).")]
		[Browsable(true)]
		public string From {
			get {
                return obj.ac(); }
			set {
				try {
					
					obj.s(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[ReadOnlyAttribute(true)]
		[DefaultValue(true)]
		[Description("The current status of the component.")]
		[Browsable(true)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public bool Idle {
			get {
                // There is no setter, so this property only reflects obj.
                return obj.m(); }
		}

		[Category("SSMTP")]
		[DefaultValue(SsmtpImportances.miUnspecified)]
		[Description("Importance of the mail message (optional).")]
		[Browsable(true)]
		public SsmtpImportances Importance {
			get {
                return (SsmtpImportances) obj.ai(); }
			set {
				try {
					
					// obj.o(int) is a different overload from the obj.o(string) used by Command.
					obj.o((int) value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue(true)]
		[Description("Specifies whether to include the signer's certificate with the signed message.")]
		[Browsable(true)]
		public bool IncludeCertificate {
			get {
                return obj.h(); }
			set {
				try {
					
					// obj.b(bool) here is distinct from the obj.b(string) used by
					// EncryptingAlgorithm.
					obj.b(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue(false)]
		[Description("Specifies whether to include the signer's certificate chain with the signed message.")]
		[Browsable(true)]
		public bool IncludeChain {
			get {
                return obj.a(); }
			set {
				try {
					
					// obj.a(bool) here is distinct from the obj.a(string) used by SigningAlgorithm
					// and the obj.a(byte[]) used by AddRecipientCert.
					obj.a(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[ReadOnlyAttribute(true)]
		[DefaultValue("")]
		[Description("The last reply from the server.")]
		[Browsable(true)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string LastReply {
			get {
                return obj.b7(); }
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("The name of the local host or user-assigned IP interface through which connections are initiated or accepted.")]
		[Browsable(true)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string LocalHost {
			get {
                return obj.cz(); }
			set {
				try {
					
					obj.an(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("The server port for SMTP (default 25).")]
		[DefaultValue(25)]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public int MailPort {
			// The constructor writes nothing through obj.n, so the starting value is whatever obj
			// holds.
			get {
                return obj.ab(); }
			set {
				try {
					
					obj.n(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("The name or address of a mail server (mail relay).")]
		[Browsable(true)]
		public string MailServer {
			get {
                return obj.ae(); }
			set {
				try {
					
					obj.q(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("*")]
		[Description("The Date of the mail message (optional).")]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string MessageDate {
			// The constructor writes nothing through obj.r, so the declared default "*" is not
			// written into obj by this class.
			get {
                return obj.a2(); }
			set {
				try {
					
					obj.r(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("String representation of RFC822-encoded headers of the message.")]
		[Browsable(true)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[ReadOnly(true)]
		public string MessageHeadersString {
			get {
                return obj.aa(); }
		}

		[Category("SSMTP")]
		[DefaultValue("*")]
		[Description("The MessageId for the message.")]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string MessageId {
			get {
                // The @ prefix is needed because as is a C# keyword used here as the member name.
                return obj.@as(); }
			set {
				try {
					
					obj.ag(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("The full text of the message to send (without headers).")]
		[Browsable(true)]
		public string MessageText {
			get {
                return obj.i(); }
			set {
				try {
					
					// obj.d(string) is distinct from the obj.d(bool) used by AllowExtensions.
					obj.d(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("An RFC 822 compliant string consisting of extra headers.")]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string OtherHeaders {
			get {
                return obj.cj(); }
			set {
				try {
					
					obj.ac(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("A password for logon to the MailServer.")]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string Password {
			get {
                return obj.al(); }
			set {
				try {
					
					obj.x(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue(SsmtpPriorities.epUnspecified)]
		[Description("Priority of the mail message (optional).")]
		[Browsable(true)]
		public SsmtpPriorities Priority {
			get {
                return (SsmtpPriorities) obj.ah(); }
			set {
				try {
					
					// Priority values reach obj as their int value, the same way the constructor
					// writes 0 through obj.i.
					obj.i((int) value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("Email address to send a read receipt to.")]
		[Browsable(true)]
		public string ReadReceiptTo {
			get {
                return obj.ao(); }
			set {
				try {
					
					obj.af(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("A mail address to reply to (optional).")]
		[DefaultValue("")]
		[Browsable(true)]
		public string ReplyTo {
			get {
                return obj.a1(); }
			set {
				try {
					
					obj.u(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("Sets the Return-Path to be used for sending email.")]
		[DefaultValue("")]
		[Browsable(true)]
		public string ReturnPath {
			get {
                return obj.ap(); }
			set {
				try {
					
					obj.w(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("A comma separated list of addresses for destinations (required).")]
		[DefaultValue("")]
		[Browsable(true)]
		public string SendTo {
			get {
                return obj.ag(); }
			set {
				try {
					
					obj.t(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("Sensitivity of the mail message (optional).")]
		[DefaultValue(SsmtpSensitivities.esUnspecified)]
		[Browsable(true)]
		public SsmtpSensitivities Sensitivity {
			get {
                return (SsmtpSensitivities) obj.am(); }
			set {
				try {
					
					// Sensitivity values reach obj as their int value, the same way the
					// constructor writes 0 through obj.j.
					obj.j((int) value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("SHA1")]
		[Description("Textual description of the signature hash algorithm.")]
		[Browsable(true)]
		public string SigningAlgorithm {
			get {
                return obj.d(); }
			set {
				try {
					
					// Starts as "SHA1" because the constructor calls this same obj member.
					obj.a(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue("")]
		[Description("The subject of the mail message (optional).")]
		[Browsable(true)]
		public string Subject {
			get {
                return obj.ar(); }
			set {
				try {
					
					obj.ah(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[DefaultValue(60)]
		[Description("A timeout for the component.")]
		[Browsable(true)]
		public int Timeout {
			get {
                // Starts at 60 because the constructor calls obj.bi(60).
                return obj.dh(); }
			set {
				try {
					
					obj.bi(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		[Category("SSMTP")]
		[Description("A user id to login as in the MailServer.")]
		[DefaultValue("")]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public string User {
			get {
                return obj.at(); }
			set {
				try {
					
					obj.p(value); }
				catch(nsoftware.core.ipm80p e) {
					throw new IPWorksSMIMESsmtpException(e);
				}
			}
		}

		public void AddRecipientCert(byte[] certEncoded) {
			
	
			// This check repeats at the top of every public method. It runs the runtime-key call
			// with whatever rtk holds at that moment, possibly null. It sits outside the try, so
			// an exception from it escapes unwrapped and leaves rtk_pass false for the next call.
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				obj.a(certEncoded);
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public string Config(string configurationString) {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// obj.ar(string) is a different overload from the obj.ar() behind the Subject
				// getter, and its string result is returned as is.
				return obj.ar(configurationString);
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Connect() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern: the license check above, then one obj call with
				// core.ipm80p rewrapped.
				obj.a6();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Disconnect() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern as Connect, through obj.p.
				obj.p();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void DoEvents() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.dg.
				obj.dg();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Encrypt() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.f.
				obj.f();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Expand(string emailAddress) {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// The address goes to obj.y(string), a different overload from the obj.y() that
				// supplies MessageRecipients.
				obj.y(emailAddress);
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Interrupt() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.bj.
				obj.bj();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void ProcessQueue(string queueDir) {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// The directory string goes to obj.ab(string), a different overload from the
				// obj.ab() behind the MailPort getter.
				obj.ab(queueDir);
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public string Queue(string queueDir) {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Returns whatever string obj.k produces for the directory; core failures are
				// rewrapped before reaching the caller.
				return obj.k(queueDir);
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void ResetHeaders() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.av.
				obj.av();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Send() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.ci.
				obj.ci();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void SendToTerminalAndEmail() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.ax.
				obj.ax();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void SendToTerminalOnly() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.au.
				obj.au();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void SendToTerminalOrEmail() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.ak.
				obj.ak();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void SetMessageStream(System.IO.Stream messageStream) {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// The stream is first converted by core.j2cs.ipm80f.a and then passed to obj.b.
				// The conversion runs inside the try, so a core.ipm80p from either step is
				// rewrapped.
				obj.b(core.j2cs.ipm80f.a(messageStream));
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Sign() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.b().
				obj.b();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void SignAndEncrypt() {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// Same forwarding pattern, through obj.c.
				obj.c();
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		public void Verify(string emailAddress) {
			
	
			if (!rtk_pass) {
				core.ipm80bn.a(23, typeof(Ssmtp), rtk);
				rtk_pass = true;
			}

			try {
				// The address goes to obj.v, with the same license check and exception rewrapping
				// as the other methods.
				obj.v(emailAddress);
			}
		
			catch(nsoftware.core.ipm80p e) {
				throw new IPWorksSMIMESsmtpException(e);
			}
		}

		#endregion
	}
}
