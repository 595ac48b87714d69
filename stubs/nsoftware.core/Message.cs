// Stand-in for the component maker's message classes that part 029 calls (nsoftware.core), written from
// its callers (ipm80bo.cs, ipm80dv.cs): parts, messages and headers keep what is set on them; decoding a
// MIME message, reading address lists and the SASL answers are the mail engine's and throw ipm80p.NoEngine().
using System;
using System.IO;
using System.Security.Cryptography;

namespace nsoftware.core
{
	// A MIME part: content type, content, file name, name, id and disposition.
	internal class ipm80eg
	{
		private string contentType = "", fileName = "", name = "", id = "", disposition = "";
		private j2cs.ipm80f content;

		public string p() { return contentType; }
		public void k(string value) { contentType = value; }
		public j2cs.ipm80f e() { return content; }
		public void b(j2cs.ipm80f value) { content = value; }
		public string l() { return fileName; }
		public virtual void i(string value) { fileName = value; }
		public void b(string value) { name = value; }
		public void d(string value) { id = value; }
		public void h(string value) { disposition = value; }

		public virtual object Clone()
		{
			return MemberwiseClone();
		}
	}

	// A message's bytes as they arrive.
	internal class ipm80ef
	{
		private MemoryStream data = new MemoryStream();
		private string charset = "";

		public ipm80ef a(byte[] value)
		{
			data = new MemoryStream();
			return e(value);
		}

		public ipm80ef e(byte[] value)
		{
			data.Write(value, 0, value.Length);
			return this;
		}

		public void d(byte[] value) { e(value); }
		public byte[] e() { return data.ToArray(); }
		public void b(string value) { charset = value; }
		public string f() { return ipm80dm.a(e()); }

		// The decoded text of a MIME message is the mail engine's work.
		public string b() { throw ipm80p.NoEngine(); }
	}

	// A header: its field name and value; d adds a continuation line.
	internal class ipm80d0
	{
		private string field, value;

		public ipm80d0(string field, string value)
		{
			this.field = field;
			this.value = value;
		}

		public string a() { return value; }
		public string b() { return field; }
		public bool b(string name) { return ipm80dm.c(field, name); }
		public void d(string more) { value += more; }
	}

	// Header lines: "Name: value"; a line that starts with a space or tab continues the header before it.
	internal class ipm80a
	{
		public static string b(string line)
		{
			int x = line.IndexOf(':');
			return x < 1 || line[0] == ' ' || line[0] == '\t' ? ipm80h5.kj : line.Substring(0, x).Trim();
		}

		public static string a(string line)
		{
			return b(line).Length == 0 ? line : line.Substring(line.IndexOf(':') + 1).Trim();
		}

		public static void b(j2cs.ipm80h list, string text)
		{
			foreach (string line in text.Split(new string[] { ipm80h5.kl }, StringSplitOptions.RemoveEmptyEntries))
			{
				if (b(line).Length == 0 && list.a() > 0)
				{
					((ipm80d0)list.c()).d(line);
				}
				else
				{
					list.a(new ipm80d0(b(line), a(line)));
				}
			}
		}
	}

	internal class ipm80im
	{
		public static void a(j2cs.ipm80h recipients, string addresses, int type) { throw ipm80p.NoEngine(); }
	}

	// A SASL mechanism: its mode, and the answer it would give, which is the mail engine's.
	internal class ipm80d2
	{
		private int mode;

		public void a(int value) { mode = value; }

		public string bm(string user, string password, string authorizationIdentity)
		{
			throw ipm80p.NoEngine();
		}
	}

	internal class ipm80fu : ipm80d2 { }

	internal class ipm80fb : ipm80d2
	{
		private string service = "", challenge = "";

		public void b(string value) { service = value; }
		public void a(string value) { challenge = value; }
	}

	internal class ipm80d3 { }

	internal class ipm80a9 { }

	internal class ipm80d6
	{
		public virtual object Clone()
		{
			return MemberwiseClone();
		}
	}

	// RC2, handed on to the framework's.
	internal class ipm80h2 : RC2
	{
		private RC2 Inner()
		{
			RC2 rc2 = RC2.Create();
			rc2.KeySize = KeySize;
			rc2.Mode = Mode;
			rc2.Padding = Padding;
			return rc2;
		}

		public override ICryptoTransform CreateEncryptor(byte[] key, byte[] iv) { return Inner().CreateEncryptor(key, iv); }
		public override ICryptoTransform CreateDecryptor(byte[] key, byte[] iv) { return Inner().CreateDecryptor(key, iv); }
		public override void GenerateKey() { KeyValue = Inner().Key; }
		public override void GenerateIV() { IVValue = Inner().IV; }
	}
}
