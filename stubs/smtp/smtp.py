#!/usr/bin/env python3
# Stand-in for the mailing robot's SMTP host: ESMTP on loopback, STARTTLS, AUTH PLAIN/LOGIN; stores each message as a file.
# Usage: smtp.py HOST PORT FOLDER CERT KEY
import base64, itertools, os, socketserver, ssl, sys, time

HOST, PORT, FOLDER, CERT, KEY = sys.argv[1], int(sys.argv[2]), sys.argv[3], sys.argv[4], sys.argv[5]
TLS = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
TLS.load_cert_chain(CERT, KEY)
TLS.minimum_version = ssl.TLSVersion.MINIMUM_SUPPORTED  # Mono's SmtpClient offers TLS 1.0 only
TLS.set_ciphers("DEFAULT:@SECLEVEL=0")
SEQ = itertools.count()


class Session(socketserver.StreamRequestHandler):
    def reply(self, text):
        self.wfile.write(text.encode() + b"\r\n")
        self.wfile.flush()

    def read(self):
        data = self.rfile.readline()
        if not data:
            raise EOFError
        return data.decode("utf-8", "replace").rstrip("\r\n")

    def ask(self, prompt):  # one AUTH challenge, the answer decoded
        self.reply("334 " + base64.b64encode(prompt.encode()).decode())
        return base64.b64decode(self.read()).decode("utf-8", "replace")

    def handle(self):
        secure, user, sender, rcpts = False, None, None, []
        self.reply("220 %s ESMTP stand-in" % HOST)
        try:
            while True:
                verb, _, arg = self.read().partition(" ")
                verb = verb.upper()
                if verb == "EHLO":
                    self.reply("250-" + HOST)
                    self.reply("250 AUTH PLAIN LOGIN" if secure else "250 STARTTLS")
                elif verb == "HELO":
                    self.reply("250 " + HOST)
                elif verb == "STARTTLS" and not secure:
                    self.reply("220 Ready to start TLS")
                    self.connection = TLS.wrap_socket(self.connection, server_side=True)
                    self.rfile, self.wfile = self.connection.makefile("rb"), self.connection.makefile("wb")
                    secure, user, sender, rcpts = True, None, None, []
                elif verb == "AUTH" and secure:
                    mech, _, first = arg.partition(" ")
                    if mech.upper() == "PLAIN":
                        parts = (base64.b64decode(first).decode() if first else self.ask("")).split("\0")
                        user = parts[1] if len(parts) == 3 else None
                    elif mech.upper() == "LOGIN":
                        user = base64.b64decode(first).decode() if first else self.ask("Username:")
                        self.ask("Password:")
                    self.reply("235 Authentication successful" if user else "535 Authentication failed")
                elif verb == "MAIL":
                    if not user:
                        self.reply("530 Authentication required")
                        continue
                    sender, rcpts = arg[5:].strip(), []
                    self.reply("250 OK")
                elif verb == "RCPT" and sender:
                    rcpts.append(arg[3:].strip())
                    self.reply("250 OK")
                elif verb == "DATA" and rcpts:
                    self.reply("354 End data with <CR><LF>.<CR><LF>")
                    lines = []
                    while (line := self.read()) != ".":
                        lines.append(line[1:] if line.startswith(".") else line)
                    name = os.path.join(FOLDER, "%d-%d.eml" % (time.time_ns(), next(SEQ)))
                    with open(name + ".tmp", "w") as f:
                        f.write("X-Envelope: %s -> %s\r\n" % (sender, ", ".join(rcpts)) + "\r\n".join(lines) + "\r\n")
                    os.rename(name + ".tmp", name)
                    sender, rcpts = None, []
                    self.reply("250 Stored")
                elif verb == "RSET":
                    sender, rcpts = None, []
                    self.reply("250 OK")
                elif verb == "NOOP":
                    self.reply("250 OK")
                elif verb == "QUIT":
                    self.reply("221 Bye")
                    return
                else:
                    self.reply("503 Bad sequence of commands" if verb in ("STARTTLS", "AUTH", "RCPT", "DATA") else "502 Command not implemented")
        except (EOFError, ssl.SSLError, ConnectionError, ValueError):
            pass


socketserver.ThreadingTCPServer.allow_reuse_address = True
with socketserver.ThreadingTCPServer((HOST, PORT), Session) as server:
    print("listening", flush=True)
    server.serve_forever()
