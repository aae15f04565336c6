#!/bin/bash
# Start command for the web stand-ins (not part of the program), then the program itself.
# - points updates.example at this machine in /etc/hosts (needs root) and serves actualizaciones/
#   there over HTTPS with openssl s_server -WWW, using a throwaway CA made here (its key is deleted at
#   once) that only this run's private Mono store trusts (XDG_CONFIG_HOME, filled by cert-sync);
# - starts portal.py (Zenrilin portal stand-in) on 127.0.0.1:${PORTAL_PORT:-8765}, user demo, password demo;
# - runs the program with the given arguments; the stand-ins stop when it exits.
# Usage: stubs/web/start.sh ['hcfx:http://127.0.0.1:8765/$$$$$Pozo%20Norte$$$$$demo$$$$$fe01ce2a7fbac8fafaed7c982a04e229']
set -eu
root=$(cd "$(dirname "$0")/../.." && pwd)
here=$root/stubs/web
run=$(mktemp -d /tmp/uct-web.XXXXXX)
trap 'kill $(jobs -p) 2>/dev/null; rm -rf "$run"' EXIT
grep -q ' updates.example$' /etc/hosts || echo '127.0.0.1 updates.example' >> /etc/hosts
cd "$run"
openssl req -x509 -newkey rsa:2048 -nodes -days 1 -subj '/CN=Throwaway web stand-in CA' \
  -addext basicConstraints=critical,CA:TRUE -keyout ca.key -out ca.crt 2>/dev/null
openssl req -newkey rsa:2048 -nodes -subj /CN=updates.example -keyout srv.key -out srv.csr 2>/dev/null
echo subjectAltName=DNS:updates.example > ext
openssl x509 -req -in srv.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 1 -extfile ext -out srv.crt 2>/dev/null
rm ca.key
export XDG_CONFIG_HOME=$run/config MONO_IOMAP=all
cert-sync --quiet --user ca.crt
(cd "$here/actualizaciones" && exec openssl s_server -quiet -WWW -accept 443 -cert "$run/srv.crt" -key "$run/srv.key") &
python3 "$here/portal.py" "${PORTAL_PORT:-8765}" &
cd "$OLDPWD"
"${UCT_START:-$root/start.sh}" "$@"
