#!/usr/bin/python3
"""Stand-in for the mail server mail.delivery-mail.example:587 (Debian's python3-aiosmtpd).

Offers STARTTLS (required) with the certificate CERT/KEY and then AUTH (PLAIN, LOGIN; any
account is taken), and keeps every message it is given in the Maildir MAILDIR (new/).
    /usr/bin/python3 smtp.py MAILDIR CERT KEY
"""
import ssl
import sys
import threading

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

maildir, cert, key = sys.argv[1:4]
tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
tls.load_cert_chain(cert, key)
# Mono 6.8 (btls) offers only signature algorithms that OpenSSL 3 refuses above security level 0.
tls.set_ciphers("DEFAULT:@SECLEVEL=0")


def accept(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True)


controller = Controller(Mailbox(maildir), hostname="0.0.0.0", port=587,
                        server_hostname="mail.delivery-mail.example", tls_context=tls,
                        require_starttls=True, authenticator=accept, auth_require_tls=True)
controller.start()
threading.Event().wait()
