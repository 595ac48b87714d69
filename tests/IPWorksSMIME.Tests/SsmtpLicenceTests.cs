using System.ComponentModel;
using nsoftware.IPWorksSMIME;
using Xunit;

public class SsmtpLicenceTests
{
    // No licence is installed: the licence provider refuses a plain Ssmtp, the runtime-key check refuses any key.
    [Theory]
    [InlineData(null)]
    [InlineData("a runtime key")]
    public void CreatingSsmtpIsRefusedWithoutLicence(string runtimeKey)
    {
        Assert.Throws<LicenseException>(() => runtimeKey == null ? new Ssmtp() : new Ssmtp(runtimeKey));
    }
}
