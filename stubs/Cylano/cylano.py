# Stand-in for the cylano.net FTP host of Services > Connect To Cylanonet (src/cylano.vb), which
# can't be reached here: Debian's python3-pyftpdlib serving one user's four accounts
# (inc@USER.cylano.net, images@..., mp3@..., videos@...), each on its own folder under DATA-FOLDER.
#     python3 cylano.py USER PASSWORD DATA-FOLDER
# It listens on 127.0.0.1:21; a line "127.0.0.1 cylano.net" in /etc/hosts points the name here.
import os
import sys
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

user, password, data = sys.argv[1:4]
FTPHandler.authorizer = DummyAuthorizer()
for folder in ("inc", "images", "mp3", "videos"):
    os.makedirs(os.path.join(data, folder), exist_ok=True)
    FTPHandler.authorizer.add_user(folder + "@" + user + ".cylano.net", password, os.path.join(data, folder), perm="elradfmw")
FTPServer(("127.0.0.1", 21), FTPHandler).serve_forever()
