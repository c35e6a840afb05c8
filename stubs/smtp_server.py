# Stand-in for the mail server that Form3 sends the phone-number activation
# request through (smtp.gmail.com:587). It takes STARTTLS and the login and keeps
# each message it receives in a Maildir. Usage: smtp_server.py CERT KEY MAILDIR
import ssl, sys, threading
from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

tls = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
tls.load_cert_chain(sys.argv[1], sys.argv[2])
tls.set_ciphers('DEFAULT:@SECLEVEL=0')
tls.minimum_version = ssl.TLSVersion.TLSv1
Controller(Mailbox(sys.argv[3]), hostname='127.0.0.1', port=587,
           tls_context=tls, require_starttls=True,
           authenticator=lambda *args: AuthResult(success=True)).start()
threading.Event().wait()
