// Stand-in for the component maker's S/MIME mail sender behind Ssmtp (nsoftware.core.ipm80ih), written
// from Ssmtp's calls: the message, server and S/MIME values are kept and read back; sending, signing,
// encrypting, queueing and talking to a server throw ipm80p.NoEngine(), as no mail engine is written.
using System;
using System.Collections;

namespace nsoftware.core
{
	internal class ipm80ih : ipm80a7, IDisposable
	{
		private string from = "", sendTo = "", cc = "", bcc = "", subject = "", text = "", replyTo = "", returnPath = "";
		private string otherHeaders = "", notifyTo = "", readReceiptTo = "", messageDate = "*", messageId = "*";
		private string mailServer = "", user = "", password = "", localHost = "", encryptingAlgorithm = "", signingAlgorithm = "";
		private int mailPort = 25, importance, priority, sensitivity, timeout;
		private bool allowExtensions = true, includeCertificate, includeChain;
		private ipm80d3 certificate;
		private j2cs.ipm80h headers = new j2cs.ipm80h();
		private j2cs.ipm80h recipients = new j2cs.ipm80h();
		private ArrayList recipientCerts = new ArrayList();
		private j2cs.ipm80f messageStream;

		public ipm80ih(object a_set, object a_get) : base(a_set, a_get) { }

		public string ac() { return from; }
		public void s(string value) { from = value; }
		public string ag() { return sendTo; }
		public void t(string value) { sendTo = value; }
		public string aj() { return cc; }
		public void aa(string value) { cc = value; }
		public string a5() { return bcc; }
		public void m(string value) { bcc = value; }
		public string ar() { return subject; }
		public void ah(string value) { subject = value; }
		public string i() { return text; }
		public void d(string value) { text = value; }
		public string a1() { return replyTo; }
		public void u(string value) { replyTo = value; }
		public string ap() { return returnPath; }
		public void w(string value) { returnPath = value; }
		public string cj() { return otherHeaders; }
		public void ac(string value) { otherHeaders = value; }
		public string af() { return notifyTo; }
		public void ae(string value) { notifyTo = value; }
		public string ao() { return readReceiptTo; }
		public void af(string value) { readReceiptTo = value; }
		public string a2() { return messageDate; }
		public void r(string value) { messageDate = value; }
		public string @as() { return messageId; }
		public void ag(string value) { messageId = value; }
		public string ae() { return mailServer; }
		public void q(string value) { mailServer = value; }
		public int ab() { return mailPort; }
		public void n(int value) { mailPort = value; }
		public string at() { return user; }
		public void p(string value) { user = value; }
		public string al() { return password; }
		public void x(string value) { password = value; }
		public string cz() { return localHost; }
		public void an(string value) { localHost = value; }
		public int dh() { return timeout; }
		public void bi(int value) { timeout = value; }
		public int ai() { return importance; }
		public void o(int value) { importance = value; }
		public int ah() { return priority; }
		public void i(int value) { priority = value; }
		public int am() { return sensitivity; }
		public void j(int value) { sensitivity = value; }
		public bool az() { return allowExtensions; }
		public void d(bool value) { allowExtensions = value; }
		public string g() { return encryptingAlgorithm; }
		public void b(string value) { encryptingAlgorithm = value; }
		public string d() { return signingAlgorithm; }
		public void a(string value) { signingAlgorithm = value; }
		public bool h() { return includeCertificate; }
		public void b(bool value) { includeCertificate = value; }
		public bool a() { return includeChain; }
		public void a(bool value) { includeChain = value; }
		public ipm80d3 e() { return certificate; }
		public void a(ipm80d3 value) { certificate = value; }
		public j2cs.ipm80h aw() { return headers; }
		public j2cs.ipm80h y() { return recipients; }
		public string b7() { return ny; }

		// No action ever runs, so the component is always idle.
		public bool m() { return true; }

		public string aa()
		{
			string all = "";
			for (int x = 0; x < headers.a(); x++)
			{
				all += ((ipm80d0)headers.b(x)).b() + ": " + ((ipm80d0)headers.b(x)).a() + ipm80h5.kl;
			}
			return all;
		}

		public string ar(string configuration) { return dk(new ipm80f4(configuration)); }
		public void a(byte[] certEncoded) { recipientCerts.Add(certEncoded); }
		public void b(j2cs.ipm80f stream) { messageStream = stream; }

		public void av()
		{
			from = sendTo = cc = bcc = subject = replyTo = returnPath = otherHeaders = notifyTo = readReceiptTo = "";
			messageDate = messageId = "*";
			importance = priority = sensitivity = 0;
			headers.Clear();
		}

		public void p() { j(false); }
		public void dg() { }
		public void bj() { }
		public void Dispose() { }

		public void o(string command) { throw ipm80p.NoEngine(); }
		public void a6() { throw ipm80p.NoEngine(); }
		public void ci() { throw ipm80p.NoEngine(); }
		public void b() { throw ipm80p.NoEngine(); }
		public void f() { throw ipm80p.NoEngine(); }
		public void c() { throw ipm80p.NoEngine(); }
		public void v(string emailAddress) { throw ipm80p.NoEngine(); }
		public void y(string emailAddress) { throw ipm80p.NoEngine(); }
		public string k(string queueDir) { throw ipm80p.NoEngine(); }
		public void ab(string queueDir) { throw ipm80p.NoEngine(); }
		public void ax() { throw ipm80p.NoEngine(); }
		public void au() { throw ipm80p.NoEngine(); }
		public void ak() { throw ipm80p.NoEngine(); }
	}
}
