#!/bin/bash
# Stand-in for the update server updates.example, run on this machine (as root).
#   update-server.sh start FOLDER   maps updates.example to 127.0.0.1 in /etc/hosts, makes a
#                                   self-signed certificate for it, adds it to the trust store that
#                                   Mono reads, and serves FOLDER over HTTPS on port 443
#   update-server.sh stop           stops the server and removes the hosts entry
# The program reads FOLDER/updates/jollyhangman/update.xml and downloads
# FOLDER/updates/jollyhangman/JollyHangman-update.exe.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
state="${UPDATE_SERVER_STATE:-/var/tmp/jollyhangman-update-server}"
mkdir -p "$state"

case "${1:-}" in
start)
    folder="$(cd "${2:?folder to serve}" && pwd)"
    "$0" stop
    echo "127.0.0.1 updates.example # jollyhangman-update-server" >> /etc/hosts
    if [ ! -f "$state/cert.pem" ]; then
        openssl req -x509 -newkey rsa:2048 -nodes -days 365 -subj "/CN=updates.example" \
            -addext "subjectAltName=DNS:updates.example" -keyout "$state/key.pem" -out "$state/cert.pem" 2>/dev/null
        cp "$state/cert.pem" /usr/local/share/ca-certificates/jollyhangman-updates-example.crt
        update-ca-certificates >/dev/null 2>&1
    fi
    nohup python3 "$here/server.py" "$folder" "$state/cert.pem" "$state/key.pem" >"$state/server.log" 2>&1 &
    echo $! > "$state/server.pid"
    for _ in $(seq 50); do
        python3 -c "import socket; socket.create_connection(('127.0.0.1', 443), 1)" 2>/dev/null && exit 0
        sleep 0.1
    done
    echo "update server did not start:" >&2; cat "$state/server.log" >&2; exit 1
    ;;
stop)
    if [ -f "$state/server.pid" ]; then kill "$(cat "$state/server.pid")" 2>/dev/null || true; rm -f "$state/server.pid"; fi
    sed -i '/# jollyhangman-update-server$/d' /etc/hosts
    ;;
*)
    echo "usage: $0 start FOLDER | stop" >&2; exit 2
    ;;
esac
