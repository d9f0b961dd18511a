# Stand-in for the mail server (see start.sh): aiosmtpd's own command line, same arguments as
# "python3 -m aiosmtpd", with the two things its options cannot give: STARTTLS down to TLS 1.0, the
# only version Mono's SmtpClient asks for (SslProtocols.Default), and a login that takes any
# account, since the program always logs in with its fixed one and the stand-in checks nothing.
import ssl
import sys
from aiosmtpd import main as cli
from aiosmtpd.smtp import SMTP, AuthResult


class StandinSMTP(SMTP):
    def __init__(self, handler, tls_context=None, **kwargs):
        if tls_context is not None:
            tls_context.minimum_version = ssl.TLSVersion.MINIMUM_SUPPORTED
            tls_context.set_ciphers("DEFAULT:@SECLEVEL=0")
        super().__init__(handler, tls_context=tls_context,
                         authenticator=lambda *args: AuthResult(success=True), **kwargs)


cli.SMTP = StandinSMTP
cli.main(sys.argv[1:])
