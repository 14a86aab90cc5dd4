# Sourced by start.sh and tests/run.sh with a port: gives Mono's registry the Run keys that Windows
# always has, puts the stand-ins in bin/ first on PATH, and starts the download stand-in on
# 127.0.0.1 at that port as the http_proxy, for HTTP and HTTPS; it stops when the sourcing shell
# exits.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
run=software/microsoft/windows/currentversion/run
mkdir -p "$HOME/.mono/registry/CurrentUser/$run"
mkdir -p "/etc/mono/registry/LocalMachine/$run" 2>/dev/null || echo "Run for every user needs root: /etc/mono/registry is not writable." >&2
export PATH="$stubs/bin:$PATH"
# The download stand-in's certificate for the hosts in downloads/https, trusted by Mono in this
# shell alone: its user certificate store lies in XDG_CONFIG_HOME, a folder of its own.
tls=$(mktemp -d)
openssl req -x509 -newkey rsa:2048 -nodes -days 1 -subj "/CN=CoreGUI download stand-in" \
  -addext "subjectAltName=$(ls "$stubs/downloads/https" | sed 's/^/DNS:/' | paste -sd, -)" \
  -keyout "$tls/key.pem" -out "$tls/cert.pem" 2>/dev/null
export XDG_CONFIG_HOME="$tls/config"
cert-sync --quiet --user "$tls/cert.pem"
python3 "$stubs/download-server.py" "$1" "$tls/cert.pem" "$tls/key.pem" &
server=$!
trap 'kill $server; rm -rf "$tls"' EXIT
export http_proxy="http://127.0.0.1:$1"
until (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; do sleep 0.1; done
