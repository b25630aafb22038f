/*
 * Fetches an HTML page for the first performer and title and cuts out the text between the first
 * <div id="lyrics"> and the next </div>. The cut text loses its <br /> tags and one fixed link,
 * has &quot; and &amp; decoded, and is trimmed of surrounding spaces and line breaks. Null is
 * returned for a missing tag, an empty result or a WebException.
 */
using System;
using System.Net;
using TagLib;
using System.Web;

namespace Cyravo.LyricGrabbers
{
    public class LyricsPluginGrabber : LyricGrabber
    {
        #region Overrides of LyricGrabber

        public override string WebSiteUrl
        {
            get { return "http://lyricsplugin.com/"; }
        }

        protected override String GrabLyric(File context)
        {
            try
            {
                string address = FormatRequestAddress(context);
                string response = WebClient.DownloadString(address);
                string lyrics = ParseResponse(response);
                return lyrics;
            }
            catch (WebException)
            {
                return null;
            }
        }

        #endregion

        private string FormatRequestAddress(File context)
        {
            string artist = context.Tag.FirstPerformer;
            string title = context.Tag.Title;
            string address = String.Format(
                "http://download.lyrics-mirror.example/player/lyrics/?artist={0}&title={1}",
                HttpUtility.UrlEncode(artist), HttpUtility.UrlEncode(title));
            return address;
        }

        private string ParseResponse(string response)
        {
            const string startTag = "<div id=\"lyrics\">";
            const string endTag = "</div>";
            int start = response.IndexOf(startTag);
            if (start != -1)
            {
                start += startTag.Length;

                // The search starts just after the opening tag, so the first </div> after it ends
                // the lyrics, even when that tag closes a nested div.
                int end = response.IndexOf(endTag, start);
                if (end != -1)
                {
                    string lyrics = response.Substring(start, end - start);
                    // "&amp;" is decoded last so an escaped "&amp;quot;" becomes "&quot;" rather
                    // than a quote character.
                    lyrics = lyrics.Replace("<br />", "");
                    lyrics = lyrics.Replace("&quot;", "\"");
                    lyrics = lyrics.Replace("&amp;", "&");
                    lyrics = lyrics.Replace(
                        "<a href=\"http://www.tunerankings.com/\" target=\"_blank\">www.tunerankings.com</a>", "");
                    lyrics = lyrics.Trim(" \n\r".ToCharArray());
                    // Text that held only whitespace, <br /> tags or the link trims to empty and
                    // gives null instead of "".
                    if (lyrics != String.Empty)
                        return lyrics;
                }
            }
            return null;
        }
    }
}
