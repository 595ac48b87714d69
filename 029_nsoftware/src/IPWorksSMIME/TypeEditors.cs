// Design-time editors that Ssmtp's attributes name, written from those attributes.
using System;
using System.ComponentModel;
using System.Drawing.Design;

namespace nsoftware.IPWorksSMIME {
	// The About property: opens the product page through the engine's editor.
	public class AboutSsmtpTypeEditor : core.ipm80by {
		public override object EditValue(ITypeDescriptorContext context, IServiceProvider provider, object value) {
			return a(23, context, provider, value);
		}
	}

	public class CertificateUITypeEditor : UITypeEditor {
	}
}
