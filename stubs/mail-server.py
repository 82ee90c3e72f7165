#!/usr/bin/python3
"""Stand-in for the author's mail server (mail.author.example, port 587), built on aiosmtpd.

It listens on port 587 of this machine, offers STARTTLS with a self-signed certificate for
mail.author.example (made in FOLDER on first use), requires it before the login, accepts any login,
refuses a sender outside author.example, as a mail host does with a domain it does not serve, and
stores every message it receives as FOLDER/<time>.eml, printing a line (with its subject) for each.
Usage: mail-server.py FOLDER   (port 587 needs root)
"""
import email
import email.policy
import os
import ssl
import subprocess
import sys
import threading
import time

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

HOST = "mail.author.example"
DOMAIN = "author.example"


class Store:
    def __init__(self, folder):
        self.folder = folder

    async def handle_MAIL(self, server, session, envelope, address, mail_options):
        if not address.lower().endswith("@" + DOMAIN):
            return "553 5.7.1 Sender address not accepted: not a domain of this host"
        envelope.mail_from = address
        envelope.mail_options.extend(mail_options)
        return "250 OK"

    async def handle_DATA(self, server, session, envelope):
        path = os.path.join(self.folder, time.strftime("%Y%m%d-%H%M%S-") + str(time.time_ns() % 10**9) + ".eml")
        with open(path, "wb") as f:
            f.write(envelope.original_content)
        subject = email.message_from_bytes(envelope.original_content, policy=email.policy.default)["Subject"]
        print(f"mail stand-in: stored {path} from {envelope.mail_from} to {', '.join(envelope.rcpt_tos)}: {subject}", flush=True)
        return "250 Message accepted for delivery"


def accept_login(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True)


def main(folder):
    os.makedirs(folder, exist_ok=True)
    cert, key = os.path.join(folder, "cert.pem"), os.path.join(folder, "key.pem")
    if not os.path.exists(cert):
        subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "3650",
                        "-subj", "/CN=" + HOST, "-addext", "subjectAltName=DNS:" + HOST,
                        "-keyout", key, "-out", cert], check=True, capture_output=True)
    tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    tls.load_cert_chain(cert, key)
    # Mono's TLS offers only SHA-1 signatures, which OpenSSL 3 refuses at its default security level.
    tls.set_ciphers("DEFAULT:@SECLEVEL=0")
    controller = Controller(Store(folder), hostname="127.0.0.1", port=587, server_hostname=HOST,
                            tls_context=tls, require_starttls=True, authenticator=accept_login,
                            auth_require_tls=True)
    controller.start()
    print(f"mail stand-in: {HOST}:587 on 127.0.0.1, messages in {folder}", flush=True)
    try:
        threading.Event().wait()
    except KeyboardInterrupt:
        pass
    finally:
        controller.stop()


if __name__ == "__main__":
    main(sys.argv[1])
