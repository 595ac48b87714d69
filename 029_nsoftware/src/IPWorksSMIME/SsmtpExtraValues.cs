// The component's licence provider, written from Ssmtp's [LicenseProvider] attribute. No licence is
// installed with this project, so it grants none: LicenseManager.Validate refuses every Ssmtp.
using System;
using System.ComponentModel;

namespace nsoftware.IPWorksSMIME {
	public class SsmtpExtraValues : LicenseProvider {
		public override License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions) {
			return null;
		}
	}
}
