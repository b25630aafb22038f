using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using Cyravo;
using Cyravo.LyricGrabbers;
using Xunit;

namespace Cyravo.Tests
{
    /// <summary>Starts stubs/webstub.py (the lyric sites' stand-in) on a free port for the tests.</summary>
    public sealed class WebStub : IDisposable
    {
        readonly Process _process;
        public readonly string Url;

        public WebStub()
        {
            string dir = AppDomain.CurrentDomain.BaseDirectory;
            while (dir != null && !File.Exists(Path.Combine(dir, "stubs", "webstub.py")))
                dir = Path.GetDirectoryName(dir.TrimEnd('/', '\\'));
            if (dir == null)
                throw new FileNotFoundException("stubs/webstub.py above " + AppDomain.CurrentDomain.BaseDirectory);
            var start = new ProcessStartInfo("python3", "stubs/webstub.py 0")
            { WorkingDirectory = dir, UseShellExecute = false, RedirectStandardOutput = true };
            _process = Process.Start(start);
            // Waits for "webstub listening on 127.0.0.1:PORT".
            string line = _process.StandardOutput.ReadLine() ?? throw new InvalidOperationException("webstub.py exited");
            Url = "http://" + line.Substring(line.LastIndexOf(' ') + 1);
        }

        public string Requests()
        {
            using (var wc = new WebClient { Proxy = new WebProxy(Url) })
                return wc.DownloadString("http://webstub.local/requests");
        }

        public void Dispose()
        {
            _process.Kill();
            _process.WaitForExit();
        }
    }

    public class GrabberTests : IClassFixture<WebStub>, IDisposable
    {
        readonly WebStub _stub;
        readonly string _dir = Path.Combine(Path.GetTempPath(), "cyravo-" + Guid.NewGuid().ToString("N"));

        public GrabberTests(WebStub stub)
        {
            _stub = stub;
            Directory.CreateDirectory(_dir);
        }

        public void Dispose()
        {
            Directory.Delete(_dir, true);
        }

        /// <summary>A short silent WAV tagged with artist and title, read back through TagLib.</summary>
        TagLib.File Song(string artist, string title)
        {
            string path = Path.Combine(_dir, Guid.NewGuid().ToString("N") + ".wav");
            using (var w = new BinaryWriter(File.Create(path)))
            {
                w.Write("RIFF".ToCharArray()); w.Write(36 + 800); w.Write("WAVEfmt ".ToCharArray());
                w.Write(16); w.Write((short)1); w.Write((short)1); w.Write(8000); w.Write(8000); w.Write((short)1); w.Write((short)8);
                w.Write("data".ToCharArray()); w.Write(800); w.Write(new byte[800]);
            }
            using (var file = TagLib.File.Create(path))
            {
                file.Tag.Performers = new[] { artist };
                file.Tag.Title = title;
                file.Save();
            }
            return TagLib.File.Create(path);
        }

        ILyricGrabber Grabber(Type type, string proxy)
        {
            var grabber = (ILyricGrabber)Activator.CreateInstance(type);
            grabber.WebClient.Proxy = new WebProxy(proxy);
            return grabber;
        }

        // Each grabber returns the lyrics of a tagged file from the stand-in.
        [Theory]
        [InlineData(typeof(LeosLyricsGrabber))]
        [InlineData(typeof(LyrDBGrabber))]
        [InlineData(typeof(LyricsPluginGrabber))]
        public void GrabberReturnsLyricsOfTaggedFile(Type type)
        {
            var grabber = Grabber(type, _stub.Url);
            Assert.Equal("Fold the map and sail it home\r\npaper harbour, paper stone",
                grabber.Execute(Song("Mirela Vos", "Paper Harbour")));
            // '&' and non-ASCII in the tags, quotes in the lyrics.
            Assert.Equal("She said \"stay\" at the café door\r\nthe clock ran slow, we asked for more",
                grabber.Execute(Song("salt & cedar", "Café Midnight")));
        }

        // A song the stand-in lacks, by an artist it holds (Leos lists the artist's other songs, not as exact matches).
        [Theory]
        [InlineData(typeof(LeosLyricsGrabber))]
        [InlineData(typeof(LyrDBGrabber))]
        [InlineData(typeof(LyricsPluginGrabber))]
        public void MissingSongGivesNull(Type type)
        {
            Assert.Null(Grabber(type, _stub.Url).Execute(Song("Mirela Vos", "Salt Road")));
        }

        [Theory]
        [InlineData(typeof(LeosLyricsGrabber))]
        [InlineData(typeof(LyrDBGrabber))]
        [InlineData(typeof(LyricsPluginGrabber))]
        public void DisabledGrabberGivesNullAndSendsNothing(Type type)
        {
            string title = Guid.NewGuid().ToString("N");
            var grabber = Grabber(type, _stub.Url);
            grabber.Enabled = false;
            Assert.Null(grabber.Execute(Song("Mirela Vos", title)));
            Assert.DoesNotContain(title, _stub.Requests());
            grabber.Enabled = true;  // the same request enabled does reach the stand-in's log
            grabber.Execute(Song("Mirela Vos", title));
            Assert.Contains(title, _stub.Requests());
        }

        [Theory]
        [InlineData(typeof(LeosLyricsGrabber))]
        [InlineData(typeof(LyrDBGrabber))]
        [InlineData(typeof(LyricsPluginGrabber))]
        public void UnreachableHostGivesNull(Type type)
        {
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();
            int closed = ((IPEndPoint)listener.LocalEndpoint).Port;
            listener.Stop();
            Assert.Null(Grabber(type, "http://127.0.0.1:" + closed).Execute(Song("Mirela Vos", "Paper Harbour")));
        }
    }
}
