// Stand-in for the CoreAudio wrapper (Windows Core Audio API): the default output device, which keeps
// its master volume in-process and plays nothing, so its peak meters read 0.
namespace CoreAudio
{
    public enum EDataFlow { eRender }

    public enum ERole { eMultimedia }

    public delegate void AudioEndpointVolumeNotificationDelegate(AudioVolumeNotificationData data);

    public class AudioVolumeNotificationData
    {
        internal AudioVolumeNotificationData(float volume) { MasterVolume = volume; }
        public float MasterVolume { get; }
    }

    public class AudioEndpointVolume
    {
        float level = 1f;

        public event AudioEndpointVolumeNotificationDelegate OnVolumeNotification;

        // 0 to 1.
        public float MasterVolumeLevelScalar
        {
            get => level;
            set
            {
                level = value < 0f ? 0f : value > 1f ? 1f : value;
                OnVolumeNotification?.Invoke(new AudioVolumeNotificationData(level));
            }
        }
    }

    public class AudioMeterInformation
    {
        public float MasterPeakValue => 0f;
        // One value per channel (stereo).
        public float[] PeakValues => new float[2];
    }

    public class MMDevice
    {
        internal MMDevice() { }
        public AudioEndpointVolume AudioEndpointVolume { get; } = new AudioEndpointVolume();
        public AudioMeterInformation AudioMeterInformation { get; } = new AudioMeterInformation();
    }

    public class MMDeviceEnumerator
    {
        static readonly MMDevice device = new MMDevice();

        public MMDevice GetDefaultAudioEndpoint(EDataFlow dataFlow, ERole role) => device;
    }
}
