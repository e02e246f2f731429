#!/usr/bin/env python3
"""Stand-in for the download servers' files: makes, from stubs/feed/definitions.xml, one installer
for every download the feed offers on this machine (http://localhost:8000/installers/<file>), into
stubs/feed/installers/ (git ignores it), so that `python3 -m http.server 8000` in stubs/feed serves
them. Each is a copy of the stand-in installer (stubs/installer, built first if needed) with the
app's package appended: RALLATIX-PACKAGE<tab><DisplayName><tab><DisplayVersion>. The app is the
element's prefix (before "Download", less an x64/64bit mark that has no Name of its own): its <prefix>Name
and <prefix>Ver, or for a portable download <prefix>NamePortable and <prefix>VerPortable."""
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
out = os.path.join(FEED, "installers")
os.makedirs(out, exist_ok=True)
made = 0
for tag, url in values.items():
    if not url.startswith(PREFIX):
        continue
    match = re.match(r"(.*?)Download(Portable)?", tag)
    prefix, portable = (match.group(1), match.group(2) or "") if match else (tag, "")
    if prefix + "Name" + portable not in values:
        prefix = re.sub(r"(x64|64[bB]it)$", "", prefix)
    name = values.get(prefix + "Name" + portable) or tag
    version = values.get(prefix + "Ver" + portable) or "2.0.0.0"
    target = os.path.join(out, url[len(PREFIX):])
    shutil.copyfile(INSTALLER, target)
    with open(target, "ab") as f:
        f.write(("\nRALLATIX-PACKAGE\t%s\t%s\n" % (name, version)).encode("utf-8"))
    made += 1
print("%d installers in %s" % (made, out))
