#!/usr/bin/env bash
# Stand-in for the download server that the installer takes Tuiter.zip from: serves FOLDER over
# plain HTTP on 127.0.0.1:PORT, and on that address only, through Python's own file server.
# Usage: stubs/server.sh PORT FOLDER
exec python3 -m http.server --bind 127.0.0.1 "$1" --directory "$2"
