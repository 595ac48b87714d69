// The enums of Ssmtp's properties, written from its calls: the values it names.
namespace nsoftware.IPWorksSMIME {
	public enum SsmtpAuthMechanisms { amUserPassword }

	public enum SsmtpImportances { miUnspecified }

	public enum SsmtpPriorities { epUnspecified }

	public enum SsmtpSensitivities { esUnspecified }
}
