#!/usr/bin/python3
"""Stand-in mail server for this machine (the program's real one, an outside SMTP server, can't be
reached here). It hands the SMTP work to aiosmtpd: it listens on 127.0.0.1 port 587, offers STARTTLS
with a self-signed certificate for localhost made when it starts (TLS 1.0 allowed, and the
certificate trusted by Mono through cert-sync, as Mono's SmtpClient needs), accepts any login (a
sign-in stand-in), and writes each message it receives as a file into the folder it is given.

    /usr/bin/python3 stubs/smtp/server.py FOLDER
"""
import os
import ssl
import subprocess
import sys
import time
import warnings

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult


class Folder:
    def __init__(self, folder):
        self.folder = folder

    async def handle_DATA(self, server, session, envelope):
        name = os.path.join(self.folder, "%d.eml" % time.time_ns())
        with open(name + ".part", "wb") as f:
            f.write(envelope.original_content)
        os.rename(name + ".part", name)
        return "250 Message accepted for delivery"


def main():
    folder = os.path.abspath(sys.argv[1])
    os.makedirs(folder, exist_ok=True)
    cert, key = os.path.join(folder, "cert.pem"), os.path.join(folder, "key.pem")
    subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "30",
                    "-subj", "/CN=localhost/OU=%d" % time.time_ns(), "-addext", "subjectAltName=DNS:localhost",
                    "-keyout", key, "-out", cert], check=True, capture_output=True)
    # The name differs at each start: cert-sync files a certificate under its name's hash, and one
    # that replaces another of the same name is dropped.
    subprocess.run(["cert-sync", "--quiet", "--user", cert], check=True, capture_output=True)
    context = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
    warnings.simplefilter("ignore", DeprecationWarning)
    context.minimum_version = ssl.TLSVersion.TLSv1
    context.set_ciphers("DEFAULT:@SECLEVEL=0")
    context.load_cert_chain(cert, key)
    controller = Controller(Folder(folder), hostname="127.0.0.1", port=587, tls_context=context,
                            require_starttls=True,
                            authenticator=lambda *args: AuthResult(success=True))
    controller.start()
    print("mail stand-in on 127.0.0.1:587, messages in", folder, flush=True)
    try:
        while True:
            time.sleep(3600)
    finally:
        controller.stop()


if __name__ == "__main__":
    main()
