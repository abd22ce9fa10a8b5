#!/usr/bin/env python3
"""Stand-in for the NERIS API (api.neris.fsri.org), which can't be reached from here.

A small local HTTP server with only what NerisApiClient (src/NerisApiClient.vb) calls:
  POST {prefix}/token                        client-credentials grant (Basic auth or form fields)
  POST {prefix}/incident/{department}        stores the incident, answers it with its "neris_id"
  PUT  {prefix}/incident/{department}/{id}   stores the new version, answers with "last_modified"
  GET  {prefix}/incident/{department}/{id}   the stored incident (to look at what was received)
It keeps every incident it receives in memory and, with --store DIR, also writes each request body to
DIR (one JSON file per request) so a test or a person can read what was sent.

The neris_id follows the pattern frmNERIS_Exporter.ReadIncidentResponse checks:
  {department}|{base.incident_number}-{8 hex digits}|{10-digit epoch seconds}
(at least 27 characters, which UpdateExistingIncident requires before it sends a PUT).

Start: python3 stubs/neris_api_server.py [--port 8765] [--prefix /v1] [--client-id ID --client-secret S]
        [--store DIR]. With --port 0 a free port is taken. The first line printed is
        "listening on http://127.0.0.1:PORT/v1"; the program's NerisApiBaseUrl setting points there.
Without --client-id/--client-secret any non-empty pair gets a token.
"""
import argparse
import base64
import json
import os
import secrets
import sys
import threading
import time
from datetime import datetime, timezone
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, unquote, urlparse


class NerisStandIn(BaseHTTPRequestHandler):
    server_version = "NerisStandIn/1.0"

    def log_message(self, fmt, *args):
        if self.server.verbose:
            sys.stderr.write("%s - %s\n" % (self.address_string(), fmt % args))

    # --- helpers -------------------------------------------------------------------------------
    def _answer(self, status, body):
        data = json.dumps(body, indent=2).encode("utf-8")
        self.send_response(status)
        self.send_header("Content-Type", "application/json")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def _body(self):
        length = int(self.headers.get("Content-Length") or 0)
        return self.rfile.read(length).decode("utf-8-sig") if length else ""

    def _route(self):
        path = urlparse(self.path).path
        prefix = self.server.prefix
        if prefix and not path.startswith(prefix + "/"):
            return None
        return [unquote(p) for p in path[len(prefix):].split("/") if p]

    def _authorized(self):
        auth = self.headers.get("Authorization") or ""
        return auth.startswith("Bearer ") and auth[7:].strip() in self.server.tokens

    def _keep(self, method, department, neris_id, text):
        store = self.server.store
        if store:
            os.makedirs(store, exist_ok=True)
            self.server.counter += 1
            name = "%03d-%s-%s.json" % (self.server.counter, method, neris_id.replace("|", "_"))
            with open(os.path.join(store, name), "w", encoding="utf-8") as f:
                f.write(text)

    # --- endpoints -----------------------------------------------------------------------------
    def do_POST(self):
        parts = self._route()
        if parts == ["token"]:
            return self._token()
        if parts is not None and len(parts) == 2 and parts[0] == "incident":
            return self._incident(parts[1], None, "POST")
        self._answer(404, {"detail": "Not Found"})

    def do_PUT(self):
        parts = self._route()
        if parts is not None and len(parts) == 3 and parts[0] == "incident":
            return self._incident(parts[1], parts[2], "PUT")
        self._answer(404, {"detail": "Not Found"})

    def do_GET(self):
        parts = self._route()
        if parts is not None and len(parts) == 3 and parts[0] == "incident":
            if not self._authorized():
                return self._answer(401, {"detail": "Not authenticated"})
            with self.server.lock:
                incident = self.server.incidents.get((parts[1], parts[2]))
            if incident is None:
                return self._answer(404, {"detail": "Incident not found"})
            return self._answer(200, incident)
        self._answer(404, {"detail": "Not Found"})

    def _token(self):
        form = {k: v[0] for k, v in parse_qs(self._body()).items()}
        client_id = form.get("client_id", "")
        client_secret = form.get("client_secret", "")
        auth = self.headers.get("Authorization") or ""
        if auth.startswith("Basic "):
            try:
                client_id, _, client_secret = base64.b64decode(auth[6:]).decode("utf-8").partition(":")
            except ValueError:
                client_id = client_secret = ""
        if form.get("grant_type") != "client_credentials":
            return self._answer(400, {"error": "unsupported_grant_type"})
        wanted = self.server.credentials
        if not client_id or not client_secret or (wanted and wanted != (client_id, client_secret)):
            return self._answer(401, {"error": "invalid_client"})
        token = secrets.token_urlsafe(24)
        with self.server.lock:
            self.server.tokens.add(token)
        self._answer(200, {"access_token": token, "token_type": "Bearer", "expires_in": 3600})

    def _incident(self, department, neris_id, method):
        if not self._authorized():
            return self._answer(401, {"detail": "Not authenticated"})
        text = self._body()
        try:
            incident = json.loads(text)
            number = incident["base"]["incident_number"]
        except (ValueError, KeyError, TypeError):
            return self._answer(422, {"detail": "Body must be an incident with base.incident_number"})
        now = datetime.now(timezone.utc).isoformat()
        with self.server.lock:
            if method == "POST":
                neris_id = "%s|%s-%s|%d" % (department, number, secrets.token_hex(4), int(time.time()))
            elif (department, neris_id) not in self.server.incidents:
                return self._answer(404, {"detail": "Incident not found"})
            incident["neris_id"] = neris_id
            incident["last_modified"] = now
            self.server.incidents[(department, neris_id)] = incident
        self._keep(method, department, neris_id, text)
        if method == "POST":
            return self._answer(201, dict({"neris_id": neris_id}, **{k: v for k, v in incident.items() if k != "last_modified"}))
        self._answer(200, {"last_modified": now})


def main():
    ap = argparse.ArgumentParser(description="Local stand-in for the NERIS API")
    ap.add_argument("--host", default="127.0.0.1")
    ap.add_argument("--port", type=int, default=8765)
    ap.add_argument("--prefix", default="/v1")
    ap.add_argument("--client-id")
    ap.add_argument("--client-secret")
    ap.add_argument("--store")
    ap.add_argument("--verbose", action="store_true")
    args = ap.parse_args()

    server = ThreadingHTTPServer((args.host, args.port), NerisStandIn)
    server.prefix = args.prefix.rstrip("/")
    server.credentials = (args.client_id, args.client_secret) if args.client_id else None
    server.store = args.store
    server.verbose = args.verbose
    server.tokens = set()
    server.incidents = {}
    server.counter = 0
    server.lock = threading.Lock()
    print("listening on http://%s:%d%s" % (args.host, server.server_address[1], server.prefix), flush=True)
    try:
        server.serve_forever()
    except KeyboardInterrupt:
        pass


if __name__ == "__main__":
    main()
