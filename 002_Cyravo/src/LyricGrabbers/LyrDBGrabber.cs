/*
 * Queries a lookup service with "artist|title" and splits the reply on newlines, taking the text
 * before the first backslash of each line as an id. The lyrics for each id are fetched in order,
 * and the first reply that is non-empty and doesn't start with "error:" is returned, trimmed of
 * spaces, tabs and line breaks. Null comes back if no reply qualifies or a WebException occurs.
 */
using System;
using System.Net;
using TagLib;
using System.Web;
using System.Web.Services;

namespace Cyravo.LyricGrabbers
{
    public class LyrDBGrabber : LyricGrabber
    {
        public override string WebSiteUrl
        {
            get { return "http://www.lyrdb.com/"; }
        }

        string GetRequestAddress(File context)
        {
            string artist = context.Tag.FirstPerformer;
            string caption = context.Tag.Title;
            string address = String.Format(
                "http://webservices.lyrdb.com/lookup.php?q={0}|{1}&for=match",
                HttpUtility.UrlEncode(artist), HttpUtility.UrlEncode(caption));
            return address;
        }

        string ParseResponse(File context, string response)
        {
            string[] matches = response.Split('\n');
            for (int index = 0; index < matches.Length; index++)
            {
                string match = matches[index];
                // A line without a backslash is used whole as the id.
                string id = match.Split('\\')[0];
                string address = "http://webservices.lyrdb.com/getlyr.php?q=" + id;
                // This makes one request per line until one succeeds, so a reply of three lines
                // can cost three downloads.
                string lyric = WebClient.DownloadString(address);
                if (!String.IsNullOrEmpty(lyric))
                    if (!lyric.StartsWith("error:"))
                    {
                        string result = lyric.Trim(" \t\r\n".ToCharArray());
                        return result;
                    }
            }
            return null;
        }

        protected override string GrabLyric(File context)
        {
            try
            {
                string address = GetRequestAddress(context);
                string response = WebClient.DownloadString(address);
                string lyrics = ParseResponse(context, response);
                return lyrics;
            }
            catch (WebException)
            {
                return null;
            }
        }
    }
}
