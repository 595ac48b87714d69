// The arguments of Ssmtp's events, written from its calls: the fields Ssmtp fills.
using System;

namespace nsoftware.IPWorksSMIME {
	/// <summary>
	/// The fields are internal, so only code in this assembly can set or read them; the class adds
	/// no members of its own beyond EventArgs.
	/// </summary>
	public class SsmtpConnectionStatusEventArgs : EventArgs {
		internal string _ConnectionEvent;
		internal int _StatusCode;
		internal string _Description;
	}

	public class SsmtpEndTransferEventArgs : EventArgs {
		internal int _Direction;
	}

	public class SsmtpErrorEventArgs : EventArgs {
		internal int _ErrorCode;
		internal string _Description;
	}

	public class SsmtpExpandEventArgs : EventArgs {
		internal string _Address;
	}

	public class SsmtpPITrailEventArgs : EventArgs {
		internal int _Direction;
		internal string _Message;
	}

	public class SsmtpStartTransferEventArgs : EventArgs {
		internal int _Direction;
	}

	/// <summary>
	/// _BytesTransferred is a long, so byte counts beyond the int range fit, while _PercentDone
	/// stays an int.
	/// </summary>
	public class SsmtpTransferEventArgs : EventArgs {
		internal int _Direction;
		internal long _BytesTransferred;
		internal int _PercentDone;
	}
}
