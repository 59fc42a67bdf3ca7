#!/usr/bin/env python3
"""Stand-in for the servers the program talks to, on 127.0.0.1 only:
- an HTTP proxy (http_proxy=http://127.0.0.1:PORT) that serves ROOT/<host>/<path> for any host;
- an FTP server (port 2121) that takes any login and stores STOR uploads below htdocs/ into
  ROOT/www.notes-host.example/, the web root of that host;
- an SMTP server (port 25) that writes each message, decoded, to ROOT/mail/<n>.txt.
Usage: server.py ROOT [TOOL.exe [PORT]]. ROOT gets the file host's data from stubs/root, sgFont.ttf from
Debian's fonts-dejavu-core and TOOL.exe as 设鬼升级组件.exe. Prints "http PORT" once it listens;
PORT, when given, is the HTTP port.
Stops when killed or when its standard input closes."""
import email, email.policy, os, shutil, socket, socketserver, sys, threading
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import unquote, urlsplit

ROOT = os.path.abspath(sys.argv[1])
HERE = os.path.dirname(os.path.abspath(__file__))
SITE = os.path.join(ROOT, "files.example", "sgsearch")


class Http(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urlsplit(self.path if "://" in self.path else "http://" + self.headers.get("Host", "") + self.path)
        name = os.path.normpath(os.path.join(ROOT, url.hostname or "", unquote(url.path).lstrip("/")))
        if not name.startswith(ROOT) or not os.path.isfile(name):
            self.send_error(404)
            return
        data = open(name, "rb").read()
        self.send_response(200)
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def log_message(self, *args):
        pass


class Ftp(socketserver.StreamRequestHandler):
    def reply(self, text):
        self.wfile.write((text + "\r\n").encode("utf-8"))

    def handle(self):
        cwd, passive = "/", None
        self.reply("220 stand-in FTP")
        for line in self.rfile:
            cmd, _, arg = line.decode("utf-8", "replace").strip().partition(" ")
            cmd = cmd.upper()
            if cmd == "USER":
                self.reply("331 password please")
            elif cmd == "PASS":
                self.reply("230 logged in")
            elif cmd == "PWD":
                self.reply('257 "%s"' % cwd)
            elif cmd == "CWD":
                cwd = os.path.normpath(os.path.join(cwd, arg)).replace("\\", "/")
                self.reply("250 ok")
            elif cmd in ("PASV", "EPSV"):
                passive = socket.socket()
                passive.bind(("127.0.0.1", 0))
                passive.listen(1)
                port = passive.getsockname()[1]
                if cmd == "PASV":
                    self.reply("227 Entering Passive Mode (127,0,0,1,%d,%d)" % (port >> 8, port & 255))
                else:
                    self.reply("229 Entering Extended Passive Mode (|||%d|)" % port)
            elif cmd == "STOR" and passive:
                path = os.path.normpath(os.path.join(cwd, arg)).replace("\\", "/").lstrip("/")
                if not path.startswith("htdocs/"):
                    self.reply("550 only below htdocs")
                    continue
                name = os.path.join(ROOT, "www.notes-host.example", path[len("htdocs/"):])
                os.makedirs(os.path.dirname(name), exist_ok=True)
                self.reply("150 send it")
                conn, _ = passive.accept()
                with open(name, "wb") as f:
                    shutil.copyfileobj(conn.makefile("rb"), f)
                conn.close()
                passive.close()
                passive = None
                self.reply("226 stored")
            elif cmd == "QUIT":
                self.reply("221 bye")
                return
            elif cmd in ("TYPE", "OPTS", "MODE", "STRU", "NOOP"):
                self.reply("200 ok")
            else:
                self.reply("502 not here")


class Smtp(socketserver.StreamRequestHandler):
    count = 0
    lock = threading.Lock()

    def reply(self, text):
        self.wfile.write((text + "\r\n").encode("ascii"))

    def handle(self):
        self.reply("220 stand-in SMTP")
        for line in self.rfile:
            cmd = line.decode("ascii", "replace").strip()
            verb = cmd.split(" ")[0].upper()
            if verb == "EHLO":
                self.reply("250-localhost")
                self.reply("250 AUTH LOGIN PLAIN")
            elif verb == "AUTH":
                if cmd.upper().startswith("AUTH LOGIN"):
                    for prompt in ("VXNlcm5hbWU6", "UGFzc3dvcmQ6")[len(cmd.split()) - 2:]:
                        self.reply("334 " + prompt)
                        self.rfile.readline()
                self.reply("235 ok")
            elif verb == "DATA":
                self.reply("354 end with .")
                data = b""
                for part in self.rfile:
                    if part == b".\r\n":
                        break
                    data += part[1:] if part.startswith(b"..") else part
                msg = email.message_from_bytes(data, policy=email.policy.default)
                body = msg.get_body(("html", "plain"))
                with Smtp.lock:
                    Smtp.count += 1
                    os.makedirs(os.path.join(ROOT, "mail"), exist_ok=True)
                    with open(os.path.join(ROOT, "mail", "%d.txt" % Smtp.count), "w", encoding="utf-8") as f:
                        f.write("Subject: %s\n\n%s" % (msg["subject"], body.get_content() if body else ""))
                self.reply("250 queued")
            elif verb == "QUIT":
                self.reply("221 bye")
                return
            else:
                self.reply("250 ok")


def serve(server):
    server.daemon_threads = True
    threading.Thread(target=server.serve_forever, daemon=True).start()
    return server


if __name__ == "__main__":
    shutil.copytree(os.path.join(HERE, "root"), ROOT, dirs_exist_ok=True)
    shutil.copy("/usr/share/fonts/truetype/dejavu/DejaVuSerif.ttf", os.path.join(SITE, "sgFont.ttf"))
    if len(sys.argv) > 2:
        shutil.copy(sys.argv[2], os.path.join(SITE, "设鬼升级组件.exe"))
    socketserver.ThreadingTCPServer.allow_reuse_address = True
    serve(socketserver.ThreadingTCPServer(("127.0.0.1", 2121), Ftp))
    serve(socketserver.ThreadingTCPServer(("127.0.0.1", 25), Smtp))
    http = serve(ThreadingHTTPServer(("127.0.0.1", int(sys.argv[3]) if len(sys.argv) > 3 else 0), Http))
    print("http", http.server_address[1], flush=True)
    sys.stdin.read()  # runs until killed or until whoever started it closes its standard input
