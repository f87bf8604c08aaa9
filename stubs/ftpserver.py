#!/usr/bin/env python3
"""Stand-in for the vendor's update FTP server (ftp.solmelin.example), which is not reachable
here: a real FTP server (Debian's python3-pyftpdlib) on port 21 of this machine that lets any
login read the files of the folder given on the command line (stubs/ftp: the update INI and the
installer it names). .ci/db starts it and points ftp.solmelin.example here.
Usage: ftpserver.py FOLDER"""
import sys
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer


class AnyLogin(DummyAuthorizer):
    def validate_authentication(self, username, password, handler):
        pass

    def get_home_dir(self, username):
        return sys.argv[1]

    def has_user(self, username):
        return True

    def has_perm(self, username, perm, path=None):
        return perm in "elr"

    def get_perms(self, username):
        return "elr"

    def get_msg_login(self, username):
        return "Login successful."

    def get_msg_quit(self, username):
        return "Goodbye."


class Handler(FTPHandler):
    authorizer = AnyLogin()

    def ftp_SIZE(self, path):
        # The update check asks SIZE before any TYPE; answer it in ASCII mode too, with the size
        # on disk.
        current, self._current_type = self._current_type, "i"
        try:
            FTPHandler.ftp_SIZE(self, path)
        finally:
            self._current_type = current


FTPServer(("127.0.0.1", 21), Handler).serve_forever()
