#!/usr/bin/env python3
"""Stand-in for the Benzing Live server (not reachable here): python3 BenzingLive.py PORT DATA
serves /api/calculators/v2/ on 127.0.0.1:PORT. It answers with the winspeed files of
DATA/<token>/<loft_id>/ whose names start with a date (yyyy-mm-dd) from date_from to date_to, as
{"files_count": N, "files": [{"content": ...}]}; {"files_count": 0} when there are none, and
"token not valid" for a token that has no folder."""
import http.server, json, os, sys, urllib.parse

port, data = int(sys.argv[1]), sys.argv[2]


class Calculators(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        url = urllib.parse.urlparse(self.path)
        q = dict(urllib.parse.parse_qsl(url.query))
        if url.path.rstrip("/") != "/api/calculators/v2":
            return self.send_error(404)
        token = q.get("token", "")
        if not token or not os.path.isdir(os.path.join(data, token)):
            body = {"error": "token not valid"}
        else:
            loft = os.path.join(data, token, q.get("loft_id", ""))
            names = sorted(n for n in os.listdir(loft) if q.get("date_from", "") <= n[:10] <= q.get("date_to", "")) if os.path.isdir(loft) else []
            files = [{"content": open(os.path.join(loft, n), newline="").read()} for n in names]
            body = {"files_count": len(files), "files": files} if files else {"files_count": 0}
        reply = json.dumps(body, separators=(",", ":")).encode()
        self.send_response(200)
        self.send_header("Content-Type", "application/json")
        self.send_header("Content-Length", str(len(reply)))
        self.end_headers()
        self.wfile.write(reply)


http.server.HTTPServer(("127.0.0.1", port), Calculators).serve_forever()
