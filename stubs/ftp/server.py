#!/usr/bin/python3
"""Stand-in for the FTP host DorriVio.Ftp talks to: an IIS-style FTP server.

Runs Debian's python3-pyftpdlib on 127.0.0.1, serving ROOT read-write to one user, with its LIST
answer in the MS-DOS/IIS format Ftp.vb reads at fixed columns:
"MM-dd-yyyy  hh:mmAM       <DIR>          name" or "... hh:mmPM       <size right-aligned>  name".
Usage: /usr/bin/python3 server.py ROOT [PORT] [USER] [PASSWORD]  (PORT 0 or absent: a free port).
Prints the server's URL on its first line, then serves until killed.
"""
import os, sys, time
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.filesystems import AbstractedFS
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer


class DosFS(AbstractedFS):
    def format_list(self, basedir, listing, ignore_err=True):
        for name in listing:
            try:
                st = self.lstat(os.path.join(basedir, name))
            except OSError:
                if ignore_err:
                    continue
                raise
            when = time.strftime("%m-%d-%Y  %I:%M%p", time.localtime(st.st_mtime))
            kind = "<DIR>         " if self.isdir(os.path.join(basedir, name)) else "%14d" % st.st_size
            yield ("%s       %s %s\r\n" % (when, kind, name)).encode("utf8")


args = sys.argv[1:] + [None] * 4
root, port, user, password = args[0], int(args[1] or 0), args[2] or "user", args[3] or "pw"
authorizer = DummyAuthorizer()
authorizer.add_user(user, password, root, perm="elradfmwMT")
handler = type("Handler", (FTPHandler,), {"authorizer": authorizer, "abstracted_fs": DosFS})
server = FTPServer(("127.0.0.1", port), handler)
print("ftp://127.0.0.1:%d/" % server.address[1], flush=True)
server.serve_forever()
