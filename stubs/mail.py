# Stand-in for the mail server smtp.qip.ru that "Отослать дамп на анализ" sends to, on Debian's
# aiosmtpd: it listens on 127.0.0.1:25, asks for STARTTLS before anything else, logs in only the
# account named on the command line with the password in ERRORER_SMTP_PASSWORD, and prints each
# message it receives.
import os
import ssl
import sys
import threading

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Debugging
from aiosmtpd.smtp import AuthResult

account, certificate, key = sys.argv[1:4]
password = os.environ.get("ERRORER_SMTP_PASSWORD")


def authenticate(server, session, envelope, mechanism, auth_data):
    given = (auth_data.login.decode(), auth_data.password.decode())
    # handled=False lets the server answer a refused login with 535 itself.
    return AuthResult(success=password is not None and given == (account, password), handled=False)


tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
tls.load_cert_chain(certificate, key)
# Mono's TLS client is refused at OpenSSL's default security level (no suitable signature
# algorithm), so this stand-in takes level 0.
tls.set_ciphers("DEFAULT:@SECLEVEL=0")
Controller(Debugging(sys.stdout), hostname="127.0.0.1", port=25, tls_context=tls,
           require_starttls=True, auth_required=True, authenticator=authenticate).start()
threading.Event().wait()
