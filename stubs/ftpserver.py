#!/usr/bin/python3
# STAND-IN for the vendor's FTP server (sales data, store passwords, licences, updater).
# Serves one folder on 127.0.0.1:21 with the logins the program sends; it holds no password
# or licence file, so store activation and the licence check are refused.
# Usage: /usr/bin/python3 stubs/ftpserver.py FOLDER
import os, sys
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

root = os.path.abspath(sys.argv[1] if len(sys.argv) > 1 else "ftproot")
for area in ("salesdata", "notepad", "employees", "bonus", "stockreplenishmentcost", "cashdrops", "clerkbreakdown",
             "loggedin", "customers", "deliveries", "discountcodes", "licence", "stocktakes", "nosale", "passwords"):
    os.makedirs(os.path.join(root, "web", "sales", area), exist_ok=True)
auth = DummyAuthorizer()
for user, password in [("FTP_USERNAME", "FTP_PASSWORD"), ("vendor.example", "FTP_PASSWORD_PLACEHOLDER"),
                       ("shopsupport.example", "FTP_PASSWORD_PLACEHOLDER"), ("salesdata.example", "FTP_PASSWORD_PLACEHOLDER"),
                       ("posvendor.example", "<FTP_PASSWORD>"), ("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")]:
    auth.add_user(user, password, root, perm="elradfmwMT")
FTPHandler.authorizer = auth
FTPServer(("127.0.0.1", 21), FTPHandler).serve_forever()
