#!/usr/bin/env python3
"""Stand-in for the web services the program calls (they can't be reached here).

An HTTP proxy on 127.0.0.1: point clients at it with http_proxy=http://127.0.0.1:PORT (or
WebRequest.DefaultWebProxy / WebClient.Proxy). It answers by the host of the absolute URL
it receives, from the HOSTS table below; https (CONNECT) gets 403, unknown hosts 404.
  api.leoslyrics.com, webservices.lyrdb.com, download.lyrics-mirror.example:
      the lyric sites of 002_Cyravo's grabbers, answered from lyrics.json beside this file (a song with
      "sites" is only on those). webservices.lyrdb.com also answers the player's own "LYRDB" branch.
  www.wowlyrics.example: WowLyricsGrabber's site, the lyrics as plain text ("" when none), from lyrics.json.
  update.example: the player's own host, which its connection check asks; answers the latest version, and
      for the updater (player/update/) an updates.xml listing changes.txt at version 2, and that file.
  download.example: the player's advert (player.mimg, the blank advert.png beside this file; player.mtext,
      the address it links to) and its store page.
  speedtest.example/1024.stf: 1024 KB of zero bytes, which the player's Internet Speed check times.
  post.audioscrobbler.com: the Last.fm scrobble service (submissions protocol 1.2.1) for the users in
      scrobble_users.txt beside this file; /received lists what it accepted. WEBSTUB_CLOCK_SKEW=seconds
      moves its clock (to see BADTIME).
  webstub.local/requests: the request lines received so far, one a line (for tests).
Usage: python3 stubs/webstub.py PORT   (port 0 picks a free one; the listening line shows it)
"""
import hashlib, json, os, signal, sys, threading, time
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlsplit
from xml.sax.saxutils import escape

HERE = os.path.dirname(os.path.abspath(__file__))
with open(os.path.join(HERE, "lyrics.json"), encoding="utf-8") as f:
    SONGS = json.load(f)
LOG, LOCK = [], threading.Lock()
RAW = threading.local()  # .query: the undecoded query of the request this thread answers


def on(site, s):
    return site in s.get("sites", [site])


def find(artist, title, site):
    """Index of the catalogue song with this artist and title (case-insensitive) on site, or None."""
    key = (artist.strip().lower(), title.strip().lower())
    return next((i for i, s in enumerate(SONGS) if (s["artist"].lower(), s["title"].lower()) == key and on(site, s)), None)


def hid(i):
    return hashlib.md5(("%s|%s" % (SONGS[i]["artist"], SONGS[i]["title"])).encode()).hexdigest()[:8]


def crlf(text):
    return text.replace("\n", "\r\n")


def leoslyrics(path, q):
    ok = '<response code="0">SUCCESS</response>\r\n'
    if path == "/api_search.php":  # every song of the artist; exactMatch only for the title asked
        artist, title = q.get("artist", "").lower(), q.get("songtitle", "").lower()
        rows = ['<result id="%d" hid="%s" exactMatch="%s"><title>%s</title></result>\r\n'
                % (i, hid(i), str(s["title"].lower() == title).lower(), escape(s["title"]))
                for i, s in enumerate(SONGS) if s["artist"].lower() == artist and on("leoslyrics", s)]
        return 200, "text/xml", "<leoslyrics>\r\n%s<searchResults>\r\n%s</searchResults>\r\n</leoslyrics>" % (ok, "".join(rows))
    if path == "/api_lyrics.php":
        i = next((i for i in range(len(SONGS)) if hid(i) == q.get("hid")), None)
        if i is None:
            return 200, "text/xml", '<leoslyrics>\r\n<response code="1">NOT FOUND</response>\r\n</leoslyrics>'
        text = escape(SONGS[i]["lyrics"]).replace("\n", "&#xD;\r\n")
        return 200, "text/xml", "<leoslyrics>\r\n%s<lyric hid=\"%s\"><text>%s</text></lyric>\r\n</leoslyrics>" % (ok, hid(i), text)
    return 404, "text/plain", "not found"


def lyrdb(path, q):
    # Two readers: LyrDBGrabber takes a getlyr reply whole (trimming whitespace), the player's "LYRDB"
    # branch cuts it at its last "<", so no one reply reads right in both. They differ only in the
    # lookup: the grabber form-encodes artist and title (a space comes as "+"), the branch escapes them
    # as URI data (a space comes as "%20"). The branch gets ids ending in "t", whose lyrics end with
    # a "<br />" tag; artist and title without a space look the same from both and get the plain ids.
    if path == "/lookup.php":  # q=artist|title -> lines "id\artist\title"; empty when none
        artist, _, title = q.get("q", "").partition("|")
        i, t = find(artist, title, "lyrdb"), "t" if "%20" in RAW.query else ""
        return 200, "text/plain", "" if i is None else "%d%s\\%s\\%s\r\n" % (i, t, SONGS[i]["artist"], SONGS[i]["title"])
    if path == "/getlyr.php":
        i, t = q.get("q", "").rstrip("t"), q.get("q", "").endswith("t")
        if not i.isdigit() or int(i) >= len(SONGS):
            return 200, "text/plain", "error:1"
        return 200, "text/plain", crlf(SONGS[int(i)]["lyrics"]) + ("\r\n<br />" if t else "")
    return 404, "text/plain", "not found"


def lyricsplugin(path, q):
    if path != "/player/lyrics/":
        return 404, "text/plain", "not found"
    i = find(q.get("artist", ""), q.get("title", ""), "lyricsplugin")
    text = "" if i is None else (SONGS[i]["lyrics"].replace("&", "&amp;").replace('"', "&quot;").replace("\n", "<br />\r\n")
                                 + '<br />\r\n<a href="http://www.tunerankings.com/" target="_blank">www.tunerankings.com</a>')
    return 200, "text/html", '<html><body>\r\n<div id="lyrics">%s</div>\r\n</body></html>' % text


def wowlyrics(path, q):
    if path != "/lyrics.php":
        return 404, "text/plain", "not found"
    i = find(q.get("artist", ""), q.get("title", ""), "wowlyrics")
    return 200, "text/plain", "" if i is None else crlf(SONGS[i]["lyrics"])


UPDATES = {  # the latest version, and the updater's list and the one file it lists (settings.xml's url is /player/update/)
    "/player/update/version/": "1.0.0.0",
    "/player/update/updates.xml": '<?xml version="1.0" encoding="utf-8"?><updates><settings><message>Version 2 of the player'
                                  '</message></settings><files><filename>changes.txt</filename><version>2</version></files></updates>',
    "/player/update/changes.txt": "Version 2 of the player: fixes in the updater.\n",
}


def update(path, q):
    return (200, "text/plain", UPDATES[path]) if path in UPDATES else (404, "text/plain", "not found")


def download(path, q):
    if path == "/player/promo/player.mimg":
        with open(os.path.join(HERE, "advert.png"), "rb") as f:
            return 200, "image/png", f.read()
    if path == "/player/promo/player.mtext":
        return 200, "text/plain", "http://download.example/player/store/"
    if path == "/player/store/":
        return 200, "text/html", "<html><body><h1>Player store</h1></body></html>"
    return 404, "text/plain", "not found"


def speedtest(path, q):
    return (200, "application/octet-stream", bytes(1024 * 1024)) if path == "/1024.stf" else (404, "text/plain", "not found")


with open(os.path.join(HERE, "scrobble_users.txt"), encoding="utf-8") as f:
    USERS = dict(line.split() for line in f if line.strip() and not line.startswith("#"))
SESSIONS, RECEIVED = {}, []  # user -> the one live session (a new handshake ends the last one); accepted lines


def audioscrobbler(path, q):
    """Handshake GET /?hs=true&...; now-playing and submission POSTs (data in the query string) for a live session."""
    text = lambda body: (200, "text/plain", body)
    if path == "/" and q.get("hs") == "true":
        user, t = q.get("u", ""), q.get("t", "")
        if user not in USERS or q.get("a") != hashlib.md5((USERS[user] + t).encode()).hexdigest():
            return text("BADAUTH\n")
        if not t.isdigit() or abs(int(t) - time.time() - int(os.environ.get("WEBSTUB_CLOCK_SKEW", "0"))) > 300:
            return text("BADTIME\n")
        with LOCK:
            SESSIONS[user] = hashlib.md5(os.urandom(16)).hexdigest()
            return text("OK\n%s\nhttp://post.audioscrobbler.com/np_1.2\nhttp://post.audioscrobbler.com/protocol_1.2\n" % SESSIONS[user])
    if path == "/received":
        with LOCK:
            return text("".join(line + "\n" for line in RECEIVED))
    if path not in ("/np_1.2", "/protocol_1.2"):
        return 404, "text/plain", "not found"
    with LOCK:
        user = next((u for u, s in SESSIONS.items() if s == q.get("s")), None)
    if user is None:
        return text("BADSESSION\n")
    if path == "/np_1.2":  # one track: a, t, b, l
        tracks, kind = [[q.get(k, "") for k in "atbl"]], "nowplaying"
    else:  # up to 50 tracks: a[i], t[i], b[i], l[i], i[i] (the start time)
        tracks, kind = [[q.get("%s[%d]" % (k, i), "") for k in "atbli"] for i in range(50) if "i[%d]" % i in q], "submission"
    if not tracks or not all(track[0] and track[1] for track in tracks):
        return text("FAILED Plugin bug: Not all request variables are set\n")
    with LOCK:
        RECEIVED.extend("%s %s: %s - %s [%s] %ss%s" % (kind, user, *track[:4], "".join(" started " + i for i in track[4:]))
                        for track in tracks)
    return text("OK\n")


def requests(path, q):
    with LOCK:
        return 200, "text/plain", "".join(line + "\n" for line in LOG)


# host -> handler(path, query) returning (status, content type, body); add services here.
HOSTS = {
    "api.leoslyrics.com": leoslyrics,
    "webservices.lyrdb.com": lyrdb,
    "download.lyrics-mirror.example": lyricsplugin,
    "www.wowlyrics.example": wowlyrics,
    "update.example": update,
    "download.example": download,
    "speedtest.example": speedtest,
    "post.audioscrobbler.com": audioscrobbler,
    "webstub.local": requests,
}


class Proxy(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urlsplit(self.path)
        host = (url.hostname or self.headers.get("Host", "").split(":")[0]).lower()
        if host != "webstub.local":
            with LOCK:
                LOG.append("%s %s" % (self.command, self.path))
        q, RAW.query = {k: v[0] for k, v in parse_qs(url.query).items()}, url.query
        handler = HOSTS.get(host)
        status, ctype, body = handler(url.path, q) if handler else (404, "text/plain", "unknown host " + host)
        data = body if isinstance(body, bytes) else body.encode("utf-8")
        self.send_response(status)
        self.send_header("Content-Type", ctype if isinstance(body, bytes) else ctype + "; charset=utf-8")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        if self.command != "HEAD":
            self.wfile.write(data)

    do_HEAD = do_GET
    do_POST = do_GET  # the scrobble POSTs carry their data in the query string; a body is not read

    def do_CONNECT(self):
        with LOCK:
            LOG.append("CONNECT " + self.path)
        self.send_error(403, "https is not served")


def main():
    server = ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1]) if len(sys.argv) > 1 else 8089), Proxy)
    for sig in (signal.SIGINT, signal.SIGTERM):  # Ctrl-C or kill: close the socket and exit
        signal.signal(sig, lambda *_: sys.exit(0))
    print("webstub listening on 127.0.0.1:%d" % server.server_address[1], flush=True)
    try:
        server.serve_forever()
    finally:
        server.server_close()


if __name__ == "__main__":
    main()
