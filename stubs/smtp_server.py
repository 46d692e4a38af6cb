#!/usr/bin/python3
"""Stand-in for the contact mail server that MainForm.SendMail reaches (My.Settings.SmtpHost, port 587),
which can't be reached from here. Not the real server: Debian's aiosmtpd on localhost port 587, with
STARTTLS on a self-signed certificate for localhost that it makes at its first start for the current
user and has Mono trust for that user (cert-sync --user), accepting any login, and keeping each
message it receives in a maildir (new/ holds one file a message).

    /usr/bin/python3 stubs/smtp_server.py MAILDIR

Port 587 needs root. Run it with the HOME of the program that sends, so that Mono trusts the certificate.
"""
import os, ssl, subprocess, sys, threading
from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

maildir = sys.argv[1]
# One certificate a user, kept for later starts: with a second one for localhost in its store, Mono fails the handshake.
folder = os.path.expanduser("~/.cache/smtp_stand_in")
cert, key = os.path.join(folder, "cert.pem"), os.path.join(folder, "key.pem")
if not os.path.exists(cert):
    os.makedirs(folder, exist_ok=True)
    subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "30", "-subj", "/CN=localhost",
                    "-addext", "subjectAltName=DNS:localhost", "-keyout", key, "-out", cert], check=True, capture_output=True)
subprocess.run(["cert-sync", "--user", cert], check=True, capture_output=True)

# Mono's SmtpClient offers TLS 1.0 and old signature algorithms only.
context = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
context.minimum_version = ssl.TLSVersion.TLSv1
context.set_ciphers("DEFAULT:@SECLEVEL=0")
context.load_cert_chain(cert, key)

controller = Controller(Mailbox(maildir), hostname="localhost", port=587, tls_context=context,
                        authenticator=lambda server, session, envelope, mechanism, auth_data: AuthResult(success=True))
controller.start()
print(f"Mail stand-in on localhost:587, messages in {maildir}/new", flush=True)
try:
    threading.Event().wait()
except KeyboardInterrupt:
    controller.stop()
