# Stand-in for the forum's comment feeds, reached through http_proxy. It answers
# http://foro.example/index.php?type=rss;action=.xml;sa=comentarios;id=<id> with an RSS 2.0
# document whose items are the comments of post <id>, read on each request from the file that
# FORO_DATA names: one comment a line, "<id><TAB><comment>". It prints the port it listens on.
import os
import sys
from http.server import BaseHTTPRequestHandler, HTTPServer
from urllib.parse import urlsplit
from xml.sax.saxutils import escape


class Feeds(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urlsplit(self.path)
        query = dict(p.split("=", 1) for p in url.query.split(";") if "=" in p)
        if url.path != "/index.php" or query.get("sa") != "comentarios" or "id" not in query:
            self.send_error(404)
            return
        items = ""
        with open(os.environ["FORO_DATA"], encoding="utf-8") as data:
            for line in data:
                post, _, comment = line.rstrip("\n").partition("\t")
                if post == query["id"]:
                    items += "<item><title>%s</title></item>" % escape(comment)
        body = ('<?xml version="1.0" encoding="utf-8"?><rss version="2.0"><channel>'
                "<title>Comentarios</title>%s</channel></rss>" % items).encode("utf-8")
        self.send_response(200)
        self.send_header("Content-Type", "application/rss+xml; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def log_message(self, format, *args):
        pass


server = HTTPServer(("127.0.0.1", 0), Feeds)
print(server.server_port, flush=True)
server.serve_forever()
