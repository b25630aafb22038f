// Stand-in for the VideoLan (libvlc) .NET wrapper: a media engine that plays no sound or picture,
// but keeps a media's clock (length read with TagLibSharp; a stream or disc address has none) and raises its
// events off the UI thread.
using System;
using System.Collections.Concurrent;
using System.Diagnostics;
using System.Threading;

namespace VideoLan
{
    public enum VlcState { Playing, Paused, Stopped, Ended, Error, Buffering }

    public class VideoLanClient
    {
        public VideoLanClient(string path, string[] args) { }

        public VlcMediaPlayer NewMediaPlayer(IntPtr handle) => new VlcMediaPlayer();
    }

    public class TimeChangedEventArgs : EventArgs { }

    public class PositionChangedEventArgs : EventArgs { }

    public class StateChangedEventArgs : EventArgs
    {
        public StateChangedEventArgs(VlcState state) { NewState = state; }
        public VlcState NewState { get; }
    }

    public class VlcAudio
    {
        public int Volume { get; set; } = 100;
    }

    public class VlcVideo
    {
        bool fullScreen;
        public void ToggleFullScreen() => fullScreen = !fullScreen;
    }

    public class VlcMediaPlayer
    {
        const int Tick = 250;
        readonly object sync = new object();
        readonly Stopwatch clock = new Stopwatch();
        readonly BlockingCollection<Action> events = new BlockingCollection<Action>();
        readonly Timer timer;
        string media;
        long offset, length;
        VlcState state = VlcState.Stopped;

        internal VlcMediaPlayer()
        {
            timer = new Timer(_ => OnTick());
            // The engine's own thread: events are raised here, in order, as a real engine does.
            var thread = new Thread(() => { foreach (var raise in events.GetConsumingEnumerable()) raise(); }) { IsBackground = true };
            thread.Start();
        }

        public event EventHandler<TimeChangedEventArgs> TimeChanged;
        public event EventHandler<PositionChangedEventArgs> PositionChanged;
        public event EventHandler<StateChangedEventArgs> StateChanged;

        public VlcAudio Audio { get; } = new VlcAudio();
        public VlcVideo Video { get; } = new VlcVideo();

        public VlcState State { get { lock (sync) return state; } }

        // Milliseconds.
        public long Length { get { lock (sync) return length; } }

        public long Time
        {
            get { lock (sync) { long t = offset + clock.ElapsedMilliseconds; return length > 0 && t > length ? length : t; } }
        }

        public float Position
        {
            get { lock (sync) return length > 0 ? (float)Time / length : 0f; }
        }

        // Opens a file for playing (Play starts it); a file the engine can't read puts it in Error,
        // but a stream or disc address plays.
        public void Load(string path)
        {
            lock (sync)
            {
                Halt();
                media = null;
                offset = length = 0;
                // A new media replaces the old one quietly: no Stopped event (and each unreadable file reports Error).
                state = VlcState.Stopped;
                try
                {
                    using (var file = TagLib.File.Create(path))
                    {
                        // A picture or any file with no sound or video in it is no media.
                        if ((file.Properties.MediaTypes & (TagLib.MediaTypes.Audio | TagLib.MediaTypes.Video)) == 0) throw new NotSupportedException(path);
                        length = (long)file.Properties.Duration.TotalMilliseconds;
                    }
                    media = path;
                }
                catch (Exception)
                {
                    // A stream or disc address (http://..., dvd://) plays with no known length.
                    if (path.Contains("://")) media = path;
                    else SetState(VlcState.Error);
                }
            }
        }

        public void Play()
        {
            lock (sync)
            {
                if (media == null || state == VlcState.Playing) return;
                if (state != VlcState.Paused) offset = 0;
                clock.Start();
                timer.Change(Tick, Tick);
                SetState(VlcState.Playing);
            }
        }

        public void Pause()
        {
            lock (sync)
            {
                if (state != VlcState.Playing) return;
                Halt();
                SetState(VlcState.Paused);
            }
        }

        public void Stop()
        {
            lock (sync)
            {
                if (media == null) return;
                Halt();
                offset = 0;
                SetState(VlcState.Stopped);
            }
        }

        void Halt()
        {
            timer.Change(Timeout.Infinite, Timeout.Infinite);
            offset = Time;
            clock.Reset();
        }

        void SetState(VlcState value)
        {
            if (state == value) return;
            state = value;
            events.Add(() => StateChanged?.Invoke(this, new StateChangedEventArgs(value)));
        }

        void OnTick()
        {
            lock (sync)
            {
                if (state != VlcState.Playing) return;
                events.Add(() => TimeChanged?.Invoke(this, new TimeChangedEventArgs()));
                events.Add(() => PositionChanged?.Invoke(this, new PositionChangedEventArgs()));
                if (length > 0 && Time >= length)
                {
                    Halt();
                    SetState(VlcState.Ended);
                }
            }
        }
    }
}
