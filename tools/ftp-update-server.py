#!/usr/bin/python3
"""Update FTP server for telraVo on 127.0.0.1 (Debian's python3-pyftpdlib).

Lays out ROOT/update/<Company>/<Project>/<Application>/ as telraVo's clsInstall and
clsFTP read it: every file below SOURCE is copied there (flat, as clsFTP fetches
each file from the application folder), and the list (My.Settings.Dateiliste) gets
one line per file in the code's format
    file;\\subfolder;version;date;ACTIVE;description
(subfolder empty for the top level; the date is the file's, so a newer file updates).
Without SOURCE an existing layout is served. The server is read-only, with
user/password (telraVo.exe.config: FTPHost 127.0.0.1:<port>, FTPUser, FTPPass).

--run TELRAVO_EXE starts telraVo under Mono against the server and stops the server
when telraVo ends. Mono reads user-scoped settings only from its per-user file
($XDG_DATA_HOME/telraVo/telraVo.exe_Url_<sha1 of the exe's URL>/user.config), not
from telraVo.exe.config, so the run writes that file (FTP settings and --task) into
ROOT/xdg and points XDG_DATA_HOME there.
"""
import argparse
import hashlib
import os
import shutil
import socket
import subprocess
import sys
import time

p = argparse.ArgumentParser(description=__doc__.splitlines()[0])
p.add_argument("source", nargs="?", help="folder whose files the update delivers")
p.add_argument("--root", default="/tmp/telravo-ftp")
p.add_argument("--port", type=int, default=2121)
p.add_argument("--user", default="telravo")
p.add_argument("--password", default="telravo")
p.add_argument("--company", default="rentador")
p.add_argument("--project", default="gewerbe")
p.add_argument("--application", default="tarifrechner")
p.add_argument("--list", default="update.txt")
p.add_argument("--run", metavar="TELRAVO_EXE", help="start telraVo under Mono, then stop the server")
p.add_argument("--task", default="Update", choices=["Update", "Install"])
a = p.parse_args()

appdir = os.path.join(a.root, "update", a.company, a.project, a.application)
os.makedirs(appdir, exist_ok=True)
listfile = os.path.join(appdir, a.list)
if a.source:
    lines = []
    for folder, _, files in sorted(os.walk(a.source)):
        rel = os.path.relpath(folder, a.source)
        sub = "" if rel == "." else "\\" + rel.replace("/", "\\")
        for name in sorted(files):
            src = os.path.join(folder, name)
            shutil.copy2(src, os.path.join(appdir, name))
            date = time.strftime("%Y-%m-%d %H:%M:%S", time.localtime(os.path.getmtime(src)))
            lines.append(f"{name};{sub};;{date};ACTIVE;{name}")
    with open(listfile, "w", encoding="utf-8", newline="\r\n") as f:
        f.write("\n".join(lines) + "\n")
    print(f"{len(lines)} files laid out in {appdir}", file=sys.stderr)
elif not os.path.exists(listfile):
    open(listfile, "w").close()

python = "/usr/bin/python3" if os.path.exists("/usr/bin/python3") else sys.executable
server = [python, "-m", "pyftpdlib", "-i", "127.0.0.1", "-p", str(a.port), "-d", a.root,
          "-u", a.user, "-P", a.password]
if not a.run:
    os.execv(python, server)

exe = os.path.abspath(a.run)
xdg = os.path.join(a.root, "xdg")
userdir = os.path.join(xdg, "telraVo", "telraVo.exe_Url_" + hashlib.sha1(("file://" + exe).encode()).hexdigest())
os.makedirs(userdir, exist_ok=True)
settings = {"FTPHost": f"127.0.0.1:{a.port}", "FTPUser": a.user, "FTPPass": a.password, "Task": a.task}
with open(os.path.join(userdir, "user.config"), "w", encoding="utf-8") as f:
    f.write('<?xml version="1.0" encoding="utf-8"?>\n<configuration>\n  <userSettings>\n    <telraVo.My.MySettings>\n')
    for k, v in settings.items():
        f.write(f'      <setting name="{k}" serializeAs="String"><value>{v}</value></setting>\n')
    f.write("    </telraVo.My.MySettings>\n  </userSettings>\n</configuration>\n")

srv = subprocess.Popen(server)
try:
    for _ in range(100):
        try:
            socket.create_connection(("127.0.0.1", a.port), 1).close()
            break
        except OSError:
            time.sleep(0.1)
    env = dict(os.environ, XDG_DATA_HOME=xdg, MONO_IOMAP="all", LANG="de_DE.UTF-8")
    rc = subprocess.call(["mono", exe], cwd=os.path.dirname(exe), env=env)
finally:
    srv.terminate()
    srv.wait()
sys.exit(rc)
