// Stand-in for the component maker's helper classes that part 029 calls (nsoftware.core, nsoftware.core.j2cs),
// written from its callers (main.cs, ipm80dv.cs, Ssmtp.cs, ipm80by.cs): strings, bytes, lists, waits,
// and the licence, which refuses every key.
using System;
using System.Collections;
using System.ComponentModel;
using System.IO;
using System.Text;
using System.Threading;

namespace nsoftware.core
{
	internal class ipm80dm
	{
		private static readonly Encoding Latin1 = Encoding.GetEncoding(28591);

		public static string a(string value, int begin, int end) { return value.Substring(begin, end - begin); }
		public static string a(string value, int begin) { return value.Substring(begin); }
		public static bool c(string x, string y) { return string.Equals(x, y, StringComparison.OrdinalIgnoreCase); }
		public static byte[] e(string value) { return Latin1.GetBytes(value); }
		public static string a(byte[] value) { return Latin1.GetString(value); }
		public static byte[] f(string base64) { return Convert.FromBase64String(base64); }
		public static string b(byte[] value) { return Convert.ToBase64String(value); }

		// Digests for the mail protocols are the mail engine's work.
		public static string a(int algorithm, string value) { throw ipm80p.NoEngine(); }
	}

	internal class ipm80ep
	{
		public static int k(string value) { return int.Parse(value); }
	}

	internal class ipm80ci
	{
		public static string a(string value) { throw ipm80p.NoEngine(); }
	}

	// Waits on an object's monitor, and wakes those waiting on it.
	internal class ipm80gg
	{
		public static void a(object target, int milliseconds)
		{
			lock (target) { Monitor.Wait(target, milliseconds); }
		}

		public static void a(object target)
		{
			lock (target) { Monitor.PulseAll(target); }
		}
	}

	internal class ipm80ak
	{
		public static string a() { return Environment.MachineName; }
	}

	// The licence: this stand-in holds none, so every runtime key and serial number is refused.
	internal class ipm80bn
	{
		public static void a(int product, Type type, string runtimeKey)
		{
			throw new LicenseException(type, null, "No licence: the runtime key is refused.");
		}

		public static string a(int product, Type type, ref int check)
		{
			throw new LicenseException(type, null, "No licence: there is no runtime key.");
		}

		public static string a(int product, Type type, ref int version, ref string serial, bool design)
		{
			throw new LicenseException(type, null, "No licence: there is no serial number.");
		}
	}

	internal class ipm80go : LicenseContext { }
}

namespace nsoftware.core.j2cs
{
	internal class ipm80h : ArrayList
	{
		public int a() { return Count; }
		public void a(object item) { Add(item); }
		public object b(int index) { return this[index]; }
		public object c() { return this[Count - 1]; }
		public object d(int index) { return this[index]; }
	}

	internal class ipm80j
	{
		private StringBuilder text = new StringBuilder();

		public void a(char c) { text.Append(c); }
		public string a() { return text.ToString(); }
	}

	internal class ipm80g
	{
		public static void a(byte[] source, int sourceIndex, byte[] target, int targetIndex, int length)
		{
			Array.Copy(source, sourceIndex, target, targetIndex, length);
		}
	}

	// A stream handed to the engine.
	internal class ipm80f
	{
		internal readonly Stream stream;

		private ipm80f(Stream stream) { this.stream = stream; }

		public static ipm80f a(Stream stream) { return new ipm80f(stream); }
	}
}
