# Stand-in for the maker's web site (www.lotto-soft.example), which these machines cannot reach: not
# the maker's server. Used as an HTTP proxy (http_proxy=http://127.0.0.1:PORT), it answers any
# requested address with the file under FOLDER whose path is the address's path (/dltsoft/daletou.zip,
# /dltsoft/update.xml), a plain page for the bare site address (/), and 404 for anything else.
# Usage: python3 server.py PORT FOLDER
import http.server, os, sys, urllib.parse

port, folder = int(sys.argv[1]), os.path.abspath(sys.argv[2])


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        path = urllib.parse.urlsplit(self.path).path or "/"
        file = os.path.abspath(os.path.join(folder, path.lstrip("/")))
        if path == "/":
            body = b"<html><body>lotto-soft stand-in</body></html>"
        elif file.startswith(folder + os.sep) and os.path.isfile(file):
            with open(file, "rb") as f:
                body = f.read()
        else:
            return self.send_error(404)
        self.send_response(200)
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


http.server.HTTPServer(("127.0.0.1", port), Handler).serve_forever()
