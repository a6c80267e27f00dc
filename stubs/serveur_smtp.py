"""Stand-in for the mail server that Envoyer sends the quiz to (smtp.gmail.com:587 in the program):
not the real service, only enough of one for the program to run here. Debian's aiosmtpd does the
SMTP work. It listens on 127.0.0.1 at the port given, offers STARTTLS with the certificate given,
takes only the AUTH login whose password is QUIZ_SMTP_PASSWORD (empty when unset), and stores each
message it receives, whole, in the Maildir folder given.

Usage: serveur_smtp.py PORT MAILDIR CERT.pem KEY.pem (serveur-smtp.sh makes the certificate)."""
import os
import signal
import ssl
import sys

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

port, maildir, cert, key = sys.argv[1:5]
for partie in ("cur", "new", "tmp"):
    os.makedirs(os.path.join(maildir, partie), exist_ok=True)
tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
tls.load_cert_chain(cert, key)
# Mono's TLS client offers only signature algorithms that OpenSSL's default level refuses.
tls.set_ciphers("DEFAULT:@SECLEVEL=0")


def connexion(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=auth_data.password == os.environ.get("QUIZ_SMTP_PASSWORD", "").encode(),
                      handled=False)


serveur = Controller(Mailbox(maildir), hostname="127.0.0.1", port=int(port), tls_context=tls,
                     require_starttls=True, authenticator=connexion)
serveur.start()
print(f"serveur SMTP sur 127.0.0.1:{port}, courrier dans {maildir}", flush=True)
signal.sigwait({signal.SIGINT, signal.SIGTERM})
serveur.stop()
