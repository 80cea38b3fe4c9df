#!/usr/bin/python3
"""Stand-in for the user's SMTP server, so that Mail It can send on a machine that has none.

It is not a mail server: it listens on localhost, offers STARTTLS with a certificate for
localhost that it makes at its first start for a user (and has Mono trust, with cert-sync
--user), accepts the login (LOGIN or PLAIN) of the one account it is given and no other, and
stores each message it accepts as one file in FOLDER, numbered in the order they came, and
prints it. The protocol
work is done by aiosmtpd (Debian's python3-aiosmtpd, so run it with Debian's /usr/bin/python3).

usage: /usr/bin/python3 stubs/smtp_server.py FOLDER ACCOUNT PASSWORD [PORT]   (PORT: 2525)
"""
import os
import ssl
import subprocess
import sys
import threading
import warnings

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

folder, account, password = sys.argv[1:4]
port = int(sys.argv[4]) if len(sys.argv) > 4 else 2525
os.makedirs(folder, exist_ok=True)

# One certificate for each of Mono's stores (in the user's config folder): a second one for
# localhost would be matched to the first.
certdir = os.path.join(os.environ.get("XDG_CONFIG_HOME") or os.path.expanduser("~/.config"),
                       "smtp-stand-in")
cert, key = os.path.join(certdir, "localhost.pem"), os.path.join(certdir, "localhost.key")
if not os.path.exists(cert):
    os.makedirs(certdir, exist_ok=True)
    subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "3650",
                    "-subj", "/CN=localhost", "-addext", "subjectAltName=DNS:localhost",
                    "-keyout", key, "-out", cert], check=True, capture_output=True)
    subprocess.run(["cert-sync", "--user", cert], check=True, capture_output=True)

# Mono's SmtpClient speaks TLS 1.0 only, with ciphers that OpenSSL keeps for SECLEVEL=0.
context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
warnings.simplefilter("ignore", DeprecationWarning)
context.minimum_version = ssl.TLSVersion.TLSv1
context.set_ciphers("DEFAULT:@SECLEVEL=0")
context.load_cert_chain(cert, key)


def authenticator(server, session, envelope, mechanism, auth_data):
    # handled=False: aiosmtpd answers a refused login with 535 itself.
    return AuthResult(success=auth_data.login == account.encode()
                      and auth_data.password == password.encode(), handled=False)


class Store:
    async def handle_DATA(self, server, session, envelope):
        name = os.path.join(folder, "%04d.eml" % (len(os.listdir(folder)) + 1))
        with open(name, "wb") as f:
            f.write(envelope.original_content)
        print("--- %s, to %s\n%s" % (name, ", ".join(envelope.rcpt_tos),
                                    envelope.original_content.decode("utf-8", "replace")), flush=True)
        return "250 Message accepted for delivery"


controller = Controller(Store(), hostname="localhost", port=port, tls_context=context,
                        require_starttls=True, authenticator=authenticator, auth_required=True)
controller.start()
print("SMTP stand-in on localhost:%d for %s, storing in %s" % (port, account, folder), flush=True)
threading.Event().wait()
