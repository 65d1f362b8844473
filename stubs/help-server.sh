#!/usr/bin/env bash
# Stand-in for the Help web server https://docs.example/ and for the Help server's share
# \\fileserver.example\InfoDevHelp, which can't be had here. The share is the folder
# /fileserver.example/InfoDevHelp (MONO_IOMAP=all maps the UNC path onto it), and openssl s_server serves
# it over HTTPS as docs.example on this machine, with a self-signed certificate that Mono trusts, so
# https://docs.example/X is the share's X. The real setup program is the maker's and is not to be had:
# ReleaseCalendarCreatorSetup.exe is a plain stand-in file.
set -e
project=$(cd "$(dirname "$0")/.." && pwd)
share=/fileserver.example/InfoDevHelp
tool=$share/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator
keys=/var/lib/docs.example
mkdir -p "$share/Help/resources/calendars" "$tool" "$keys"
[ -f "$tool/version.txt" ] ||
  sed -n 's:.*<Version>\(.*\)</Version>.*:\1:p' "$project/src/ReleaseCalendarCreator.vbproj" > "$tool/version.txt"
[ -f "$tool/ReleaseCalendarCreatorSetup.exe" ] ||
  echo "Stand-in for the maker's setup program, which is not to be had here." > "$tool/ReleaseCalendarCreatorSetup.exe"
if [ ! -f "$keys/cert.pem" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=docs.example \
    -addext subjectAltName=DNS:docs.example -keyout "$keys/key.pem" -out "$keys/cert.pem" 2>/dev/null
  cert-sync --user "$keys/cert.pem" >/dev/null
fi
grep -q '^127\.0\.0\.1 docs\.example$' /etc/hosts || echo '127.0.0.1 docs.example' >> /etc/hosts
pgrep -f 'openssl s_server -accept 443' >/dev/null ||
  (cd "$share" && setsid openssl s_server -accept 443 -cert "$keys/cert.pem" -key "$keys/key.pem" -WWW \
    </dev/null >/dev/null 2>&1 &)
