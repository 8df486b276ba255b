using Xunit;
namespace aursc.Tests
{
    public class AppVariTests
    {
        [Fact]
        public void Edition()
        {
            var a = new clsAppVari();
            Assert.Equal("Trial", a.EditionName);
        }
    }
}
