/*
 * Without a licence, creating a RotatingImageButton throws LicenseException.
 */
using System.ComponentModel;
using SYSALIN.Controls.Grid.Buttons;
using Xunit;

namespace SYSALIN.Controls.Grid.Tests
{
    public class LicenseTests
    {
        [Fact]
        public void RotatingImageButtonIsRefusedWithoutLicence()
        {
            Assert.Throws<LicenseException>(() => new RotatingImageButton());
        }
    }
}
