using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading.Tasks;
using Xunit;
namespace aursc.Tests
{
    // One class, so the tests run one at a time: WININET_REDIRECT is shared by the process.
    public class AppVariTests
    {
        [Fact]
        public void UrlsSitInTheirEnumSlots()
        {
            var a = new clsAppVari();
            Assert.EndsWith("/switch/chkkey.asp?", a.get_App_URLs(clsAppVari.ProductURLEnum.URL_Chk_Reg_Key));
            Assert.EndsWith("/SpecialOffers.asp", a.get_App_URLs((clsAppVari.ProductURLEnum)4));
            Assert.Null(a.get_App_URLs((clsAppVari.ProductURLEnum)9));
            Assert.Null(a.get_App_URLs((clsAppVari.ProductURLEnum)10));
            Assert.Throws<IndexOutOfRangeException>(() => a.get_App_URLs((clsAppVari.ProductURLEnum)11));
        }

        [Fact]
        public void NewInstanceIsTrialEdition()
        {
            var a = new clsAppVari();
            Assert.Equal("Trial", a.EditionName);
            Assert.Equal(clsAppVari.EditionNameEnum.TrialEdition, a.EditionNumber);
        }

        [Fact]
        public void IndexerReadsFirst1000CharactersFromLoopback()
        {
            const string body = "<html>hello from loopback</html>";
            var server = new TcpListener(IPAddress.Loopback, 0);
            server.Start();
            Task serve = Task.Run(() =>
            {
                using (var c = server.AcceptTcpClient())
                using (var s = c.GetStream())
                {
                    var r = new StreamReader(s, Encoding.ASCII);
                    while (r.ReadLine() != "") { }
                    byte[] reply = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK\r\nContent-Length: " + body.Length
                        + "\r\nConnection: close\r\n\r\n" + body);
                    s.Write(reply, 0, reply.Length);
                }
            });
            try
            {
                Environment.SetEnvironmentVariable("WININET_REDIRECT", "127.0.0.1:" + ((IPEndPoint)server.LocalEndpoint).Port);
                string page = new clsAppVari()["http://www.productsite.example/index.html"];
                Assert.Equal(body + new string(' ', 1000 - body.Length), page);
                Assert.True(serve.Wait(5000));
            }
            finally
            {
                Environment.SetEnvironmentVariable("WININET_REDIRECT", null);
                server.Stop();
            }
        }

        [Fact]
        public void ConnectionCheckTriesTheAddress()
        {
            var server = new TcpListener(IPAddress.Loopback, 0);
            server.Start();
            string to = "127.0.0.1:" + ((IPEndPoint)server.LocalEndpoint).Port;
            try
            {
                Environment.SetEnvironmentVariable("WININET_REDIRECT", to);
                Assert.True(new clsAppVari().IsInternetConnected);
                server.Stop();
                Assert.False(new clsAppVari().IsInternetConnected);
            }
            finally
            {
                Environment.SetEnvironmentVariable("WININET_REDIRECT", null);
                server.Stop();
            }
        }
    }
}
