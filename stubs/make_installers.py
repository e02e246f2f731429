#!/usr/bin/env python3
"""Stand-in for the download servers' files: makes, from stubs/feed/definitions.xml, one installer
for every download the feed offers on this machine (http://localhost:8000/installers/<file>), into
stubs/feed/installers/ (git ignores it), so that `python3 -m http.server 8000` in stubs/feed serves
them. Each is a copy of the stand-in installer (stubs/installer, built first if needed) with the
app's package appended: RALLATIX-PACKAGE<tab><DisplayName><tab><DisplayVersion>. The app is the
element's prefix (before "Download"): its <prefix>Name and <prefix>Ver, or for a portable download
<prefix>NamePortable and <prefix>VerPortable (<prefix>Version where the program reads that, as for
Audacity), found as below."""
import os
import re
import shutil
import subprocess
import xml.etree.ElementTree as ET

STUBS = os.path.dirname(os.path.abspath(__file__))
FEED = os.path.join(STUBS, "feed")
INSTALLER = os.path.join(STUBS, "bin", "installer", "installer.exe")
PREFIX = "http://localhost:8000/installers/"

if not os.path.exists(INSTALLER):
    subprocess.run(["dotnet", "build", "-c", "Release", os.path.join(STUBS, "installer", "installer.vbproj")], check=True)

values = {e.tag: (e.text or "").strip() for e in ET.parse(os.path.join(FEED, "definitions.xml")).getroot()}
lower = {tag.lower(): text for tag, text in values.items()}
out = os.path.join(FEED, "installers")
os.makedirs(out, exist_ok=True)
made = 0
for tag, url in values.items():
    if not url.startswith(PREFIX):
        continue
    match = re.match(r"(.*)Download(Portable)?", tag)
    prefix, portable = (match.group(1), match.group(2) or "") if match else (tag, "")
    # The feed's own name of the app: case aside, without a bitness suffix (VLCx64Download is VLC's),
    # or the one name that the tag begins (NotepadDownload is NotepadPlus's).
    base = re.sub(r"(x64|x86|64bit)$", "", prefix, flags=re.I).lower()
    keys = [k for k in (prefix.lower(), base) if k + "name" + portable.lower() in lower]
    keys = keys or [k[:-len("name")] for k in lower if k.endswith("name") and k.startswith(base)][:1]
    name = lower.get(keys[0] + "name" + portable.lower()) if keys else tag
    version = (lower.get(keys[0] + "ver" + portable.lower()) or lower.get(keys[0] + "version" + portable.lower())) if keys else "2.0.0.0"
    target = os.path.join(out, url[len(PREFIX):])
    shutil.copyfile(INSTALLER, target)
    with open(target, "ab") as f:
        f.write(("\nRALLATIX-PACKAGE\t%s\t%s\n" % (name, version)).encode("utf-8"))
    made += 1
print("%d installers in %s" % (made, out))
