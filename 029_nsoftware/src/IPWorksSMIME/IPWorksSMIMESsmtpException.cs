// The exception Ssmtp throws for an engine error, written from its calls.
using System;

namespace nsoftware.IPWorksSMIME {
	public class IPWorksSMIMESsmtpException : Exception {
		internal IPWorksSMIMESsmtpException(core.ipm80p e)
			: base(e.b(), e) {
		}
	}
}
