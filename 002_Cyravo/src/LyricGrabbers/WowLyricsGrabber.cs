using System;
using System.Net;
using System.Web;
using TagLib;

namespace Cyravo.LyricGrabbers
{
    public class WowLyricsGrabber : LyricGrabber
    {
        public override string WebSiteUrl
        {
            get { return "http://www.wowlyrics.example/"; }
        }

        protected override string GrabLyric(File context)
        {
            // The site answers with the lyrics as plain text, or an empty reply when it has none.
            try
            {
                string address = String.Format("http://www.wowlyrics.example/lyrics.php?artist={0}&title={1}",
                    HttpUtility.UrlEncode(context.Tag.FirstPerformer), HttpUtility.UrlEncode(context.Tag.Title));
                string lyrics = WebClient.DownloadString(address).Trim();
                return lyrics.Length > 0 ? lyrics : null;
            }
            catch (WebException)
            {
                return null;
            }
        }
    }
}
