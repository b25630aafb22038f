/*
 * Base for lyric lookups: Execute returns null when the grabber is disabled and otherwise hands
 * the TagLib File to the subclass's GrabLyric, whose result it returns unchanged. Subclasses share
 * this instance's WebClient for their downloads.
 */
using System.Net;
using System.Web.Services.Protocols;
using TagLib;
using System;
using System.Text;

namespace Cyravo
{
    public abstract class LyricGrabber : ILyricGrabber
    {
        #region Fields

        private bool _enabled = true;
        private WebClient _wc;

        #endregion

        public abstract string WebSiteUrl { get; }

        public virtual string Name
        {
            get { return GetType().Name; }
        }

        public bool Enabled
        {
            get { return _enabled; }
            set { _enabled = value; }
        }

        #region ILyricGrabber members

        public string Execute(File context)
        {
            if (!Enabled)
                return null;
            return GrabLyric(context);
        }

        #endregion

        protected abstract String GrabLyric(File context);

        public virtual WebClient WebClient
        {
            get
            {
                // The client is created on first use and then reused for every later request by
                // this instance, and UTF-8 decodes the strings that DownloadString returns.
                if (_wc == null)
                {
                    _wc = new WebClient();
                    _wc.Encoding = Encoding.UTF8;
                }
                return _wc;
            }
        }
    }
}
