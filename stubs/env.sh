# Sourced by start.sh and test.sh: the stand-ins that SignAPK runs among (see README). Puts
# stubs/ first on PATH, makes the windir folder with links to Debian's aapt and apktool, makes
# the test key pair once, and starts the certs-server as the HTTP proxy until the shell exits.
stubs="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
export MONO_IOMAP=all PATH="$stubs:$PATH" windir="$stubs/windir"
mkdir -p "$windir"
ln -sf /usr/bin/aapt "$windir/aapt.exe"
ln -sf /usr/bin/apktool "$windir/apktool.bat"
ln -sf "$(ls /usr/share/apktool/apktool-[0-9]*.jar | head -1)" "$windir/apktool.jar"
if [ ! -f "$stubs/certs/testkey.pk8" ]; then
    mkdir -p "$stubs/certs"
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=SignAPK test key" \
        -keyout "$stubs/certs/testkey.pem" -out "$stubs/certs/testkey.x509.pem" 2> /dev/null
    openssl pkcs8 -topk8 -nocrypt -outform DER -in "$stubs/certs/testkey.pem" -out "$stubs/certs/testkey.pk8"
fi
port_file="$(mktemp)"
"$stubs/certs-server" > "$port_file" &
certs_server=$!
trap 'kill $certs_server; rm -f "$port_file"' EXIT
until [ -s "$port_file" ]; do sleep 0.1; done
export http_proxy="http://127.0.0.1:$(cat "$port_file")"
