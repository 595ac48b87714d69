// Stand-in for the component maker's engine classes that part 029 calls (nsoftware.core), written from
// 029's callers (Ssmtp.cs, ipm80dv.cs). It is compiled into 029's assembly, whose files override its
// internal members. Values that are set are kept and read back; no mail engine stands behind it:
// connecting, sending, signing, encrypting and the protocol work throw ipm80p.NoEngine().
using System;
using System.Collections.Generic;
using System.Security.Cryptography;
using System.Text;

namespace nsoftware.core
{
	// The engine's root: shared constants, the licence switch, the lock, the pending error.
	internal class ipm80h5
	{
		public static string kj = "";
		public static string kl = "\r\n";
		public static byte[] k = { 13, 10 };
		public static byte[] b = new byte[0];
		public static bool q = CryptoConfig.AllowOnlyFipsAlgorithms;
		internal object w = new object();
		internal ContentCharset s = new ContentCharset();
		internal ipm80p t;
		internal object sink;

		// Whether a development licence lets the component skip its licence check: none here.
		public static bool a()
		{
			return false;
		}

		public object dw()
		{
			return w;
		}

		public void f(object syncRoot)
		{
			w = syncRoot;
		}

		// Keeps an error for the running action to end with.
		public void d(ipm80p error)
		{
			t = error;
		}

		// Reports an error to the component's error event.
		public void g(ipm80p error)
		{
			ipm80ds events = sink as ipm80ds;
			if (events != null)
			{
				events.b(error.a(), error.b());
			}
		}
	}

	// The charset of the content being read, taken from its Content-Type.
	internal class ContentCharset
	{
		private string contentType = ipm80h5.kj;

		public void b()
		{
			contentType = ipm80h5.kj;
		}

		public void e(string value)
		{
			contentType = value;
		}

		public string a()
		{
			int x = contentType.IndexOf("charset=", StringComparison.OrdinalIgnoreCase);
			if (x < 0)
			{
				return ipm80h5.kj;
			}
			string charset = contentType.Substring(x + 8);
			int end = charset.IndexOf(';');
			return (end < 0 ? charset : charset.Substring(0, end)).Trim().Trim('"');
		}

		public string a(byte[] data)
		{
			return a().Length > 0 ? Encoding.GetEncoding(a()).GetString(data) : ipm80dm.a(data);
		}

		// Decoding encoded header words is the mail engine's work.
		public string d(string value)
		{
			throw ipm80p.NoEngine();
		}
	}

	// A connection: its firewall and whether it is connected.
	internal class ipm80fk : ipm80h5
	{
		private ipm80a9 firewall;
		private bool connected;

		public ipm80a9 c6()
		{
			return firewall;
		}

		public void a(ipm80a9 value)
		{
			firewall = value;
		}

		public bool cu()
		{
			return connected;
		}

		public void j(bool value)
		{
			if (value)
			{
				throw ipm80p.NoEngine();
			}
			connected = false;
		}

		public void a(bool connect, bool force)
		{
			j(connect);
		}
	}

	// A line-based protocol client: server, port, authentication, settings and the hooks its protocols override.
	internal class ipm80a7 : ipm80fk
	{
		internal class Transfer : ProgressCounter
		{
			internal long th
			{
				get { return Total; }
				set { Total = value; }
			}

			internal int a(long done)
			{
				return Update(done);
			}
		}

		protected internal int n;
		protected internal int k;
		protected internal bool nk;
		protected internal string g = ipm80h5.kj;
		protected internal j2cs.ipm80f i;
		protected internal Transfer[] m = { new Transfer(), new Transfer() };
		protected internal string ny = ipm80h5.kj;
		protected internal int az;
		private string host = ipm80h5.kj;
		private int port;
		private int bufferSize;
		private byte[] lineEnd = ipm80h5.k;
		private Dictionary<string, string> settings = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);

		public ipm80a7(object a_set, object a_get)
		{
			sink = a_set;
		}

		public virtual void ch(object a_set)
		{
			sink = a_set;
		}

		public virtual void cb(int mechanism)
		{
			k = mechanism;
		}

		public int b4()
		{
			return k;
		}

		public string c1()
		{
			return host;
		}

		public void al(string value)
		{
			host = value;
		}

		public int c3()
		{
			return port;
		}

		public void u(int value)
		{
			port = value;
		}

		public void s(int value)
		{
			bufferSize = value;
		}

		public byte[] cw()
		{
			return lineEnd;
		}

		public void e(byte[] value)
		{
			lineEnd = value;
		}

		public string c2()
		{
			return ipm80h5.kj;
		}

		public int co()
		{
			return 0;
		}

		public void c(j2cs.ipm80f output)
		{
			i = output;
		}

		// Config: "Name=Value" keeps a setting, "Name" reads it back.
		protected internal virtual string dk(ipm80f4 arg)
		{
			string value;
			if (arg.b())
			{
				return settings.TryGetValue(arg.name, out value) ? value : ipm80h5.kj;
			}
			settings[arg.name] = arg.c();
			return ipm80h5.kj;
		}

		public void v()
		{
			t = null;
		}

		public void dy()
		{
			ipm80p error = t;
			t = null;
			if (error != null)
			{
				throw error;
			}
		}

		public void bg()
		{
			ipm80gg.a(w);
		}

		internal virtual void cc() { }
		public virtual void a0(byte[] data, bool eol) { }
		public virtual void cm(int direction, string text) { }
		public virtual void cn(int direction) { }
		public virtual void co(int direction, long offset, byte[] data) { }
		public virtual void cp(int direction) { }
		public virtual void dv(int code, string description) { }
		public virtual void cl(string name, int code, string description, string extra) { }
		public virtual void cd(int status, string description) { }
		public virtual void ce(int status, string description) { }

		public void b9() { throw ipm80p.NoEngine(); }
		public void c4() { throw ipm80p.NoEngine(); }
		public void ca() { throw ipm80p.NoEngine(); }
		public void dk() { throw ipm80p.NoEngine(); }
		public void dm() { throw ipm80p.NoEngine(); }
		public void o(bool wait) { throw ipm80p.NoEngine(); }
		public void d(string line, string end) { throw ipm80p.NoEngine(); }
		public void a(long offset) { throw ipm80p.NoEngine(); }
		public void a(byte[] data, byte[] end) { throw ipm80p.NoEngine(); }
		public byte[] a(byte[] challenge, string user, string password) { throw ipm80p.NoEngine(); }
		public string a(string mechanism, string user, string password, string host, string challenge) { throw ipm80p.NoEngine(); }
		public string e(string challenge, string user) { throw ipm80p.NoEngine(); }
	}

	// A configuration string: "Name" asks for a setting, "Name=Value" sets it.
	internal class ipm80f4
	{
		internal readonly string name;
		private readonly string value;

		public ipm80f4(string setting)
		{
			int x = setting.IndexOf('=');
			name = (x < 0 ? setting : setting.Substring(0, x)).Trim();
			value = x < 0 ? null : setting.Substring(x + 1).Trim();
		}

		public bool a(string setting)
		{
			return ipm80dm.c(name, setting);
		}

		public bool b()
		{
			return value == null;
		}

		public string c()
		{
			return value;
		}

		public int g()
		{
			return int.Parse(value);
		}

		public bool h()
		{
			return value == "1" || ipm80dm.c(value, "true");
		}
	}

	internal class ipm80p : Exception
	{
		private int code;

		public ipm80p(int code, string message) : base(message)
		{
			this.code = code;
		}

		public ipm80p(Exception inner, int code, string message) : base(message, inner)
		{
			this.code = code;
		}

		public int a()
		{
			return code;
		}

		public string b()
		{
			return Message;
		}

		internal static ipm80p NoEngine()
		{
			return new ipm80p(-1, "The mail engine is not part of this stand-in.");
		}
	}

	// The component's events, as the engine raises them.
	internal interface ipm80ds
	{
		void a(string connectionEvent, int statusCode, string description);
		void b(int direction);
		void b(int errorCode, string description);
		void a(string address);
		void a(int direction, string message);
		void a(int direction);
		void a(int direction, long bytesTransferred, int percentDone);
	}

	internal interface ipm80fp : ipm80ds { }

	// A mail reader's events: transfers with their data, listed messages and headers.
	internal interface ipm80g1 : ipm80ds
	{
		void a(int direction, long offset, int percentDone, byte[] data, bool eol);
		void a(int messageNumber, string uid, int size);
		void a(string field, string value);
	}
}
