/*
 * Looks up lyrics in two requests: a search by first performer and title, then a lyrics fetch
 * using the hid attribute of the first result marked exactMatch="true". Each response must contain
 * the success response element before it is parsed. A failed check, a missing match or a
 * WebException yields null.
 */
using System;
using System.Net;
using System.Text.RegularExpressions;
using System.Web;
using TagLib;
using System.Web.Services;

namespace Cyravo.LyricGrabbers
{
    public class LeosLyricsGrabber : LyricGrabber
    {
        public override string WebSiteUrl
        {
            get { return "http://www.leoslyrics.com/"; }
        }

        protected override string GrabLyric(File context)
        {
            try
            {
                string address = String.Format("http://api.leoslyrics.com/api_search.php?auth=YOUR_AUTH_KEY&artist={0}&songtitle={1}",
                        HttpUtility.UrlEncode(context.Tag.FirstPerformer), HttpUtility.UrlEncode(context.Tag.Title));
                string response = WebClient.DownloadString(address);
                if (IsValidResponse(response))
                {
                    // Only results with exactMatch="true" count, and the lazy groups stop at the
                    // next quote, so id and hid hold just the attribute values.
                    string pattern = "<result\\ id=\"(?<id>.+?)\"\\ hid=\"(?<hid>.+?)\"\\ exactMatch=\"true\">";
                    Match m = Regex.Match(response, pattern);
                    if (m.Success)
                    {
                        address = String.Format(
                            "http://api.leoslyrics.com/api_lyrics.php?auth=YOUR_AUTH_KEY&hid={0}",
                            m.Groups["hid"].Value);
                        response = WebClient.DownloadString(address);
                        if (IsValidResponse(response))
                        {
                            pattern = "<text>(?<lyrics>.+)</text>";
                            // With Singleline the greedy group can span line breaks, so it runs
                            // from the first <text> to the last </text> in the response.
                            m = Regex.Match(response, pattern, RegexOptions.Singleline);
                            if (m.Success)
                            {
                                string lyrics = m.Groups["lyrics"].Value;
                                // "&#xD;" plus CRLF becomes one CRLF. The optional \s+ also
                                // swallows following blank lines and indentation.
                                pattern = "&#xD;\\r\\n(\\s+)?";
                                lyrics = Regex.Replace(lyrics, pattern, "\r\n");
                                return lyrics;
                            }
                        }
                    }
                }
                return null;
            }
            catch (WebException)
            {
                return null;
            }
        }

        /// <summary>
        /// True only for a response that is neither null nor empty and that contains the exact
        /// success element text.
        /// </summary>
        bool IsValidResponse(string response)
        {
            return !(String.IsNullOrEmpty(response)
                   || response.IndexOf("<response code=\"0\">SUCCESS</response>") == -1);
        }
    }
}
