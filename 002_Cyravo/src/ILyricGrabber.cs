using System.Net;
using TagLib;

namespace Cyravo
{
    /// <summary>
    /// One lyric source: Execute returns the lyrics of the tagged file, or null.
    /// </summary>
    public interface ILyricGrabber
    {
        string WebSiteUrl { get; }
        string Name { get; }
        bool Enabled { get; set; }
        WebClient WebClient { get; }
        string Execute(File context);
    }
}
