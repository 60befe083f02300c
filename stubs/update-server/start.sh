#!/bin/sh
# Stand-in for the update server: zips package/ into update.zip and serves this folder
# (version.xml, update.zip) on 127.0.0.1:8765, the port of the UpdateUrl setting in src/App.config.
cd "$(dirname "$0")" || exit 1
rm -f update.zip
(cd package && python3 -m zipfile -c ../update.zip *)
exec python3 -m http.server 8765 --bind 127.0.0.1
