# Run environment of the stand-ins, for the start commands and tests: source stubs/env.sh [WEBROOT]
# Builds the native stand-ins, makes and trusts (in Mono) the local test CA once, starts the web stand-in
# on WEBROOT (default build/webroot) unless it runs there already, and exports the run variables.
V6_REPO=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
[ -f "$V6_REPO/stubs/native/build.sh" ] && bash "$V6_REPO/stubs/native/build.sh"
mkdir -p "${1:-$V6_REPO/build/webroot}" && export VOTE6_WEBROOT=$(cd "${1:-$V6_REPO/build/webroot}" && pwd)
V6_CA=$HOME/.vote6-ca
if [ ! -f "$V6_CA/ca.crt" ]; then
  mkdir -p "$V6_CA"
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=Vote6 test CA" \
    -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign" \
    -keyout "$V6_CA/ca.key" -out "$V6_CA/ca.crt" 2>/dev/null
fi
[ -f "$HOME/.config/.mono/new-certs/Trust/$(openssl x509 -in "$V6_CA/ca.crt" -noout -hash).0" ] ||
  cert-sync --quiet --user "$V6_CA/ca.crt"
V6_STATE=$V6_CA/web-$(echo "$VOTE6_WEBROOT" | md5sum | cut -c1-12)
read -r VOTE6_WEBPID V6_PORT 2>/dev/null < "$V6_STATE" || true
if ! grep -qs WebStandIn "/proc/$VOTE6_WEBPID/cmdline"; then
  V6_OUT=$(dotnet build "$V6_REPO/stubs/WebStandIn/WebStandIn.vbproj" -c Release -nologo -v q) || { echo "$V6_OUT"; return 1; }
  nohup dotnet "$V6_REPO/stubs/WebStandIn/bin/Release/net10.0/WebStandIn.dll" "$VOTE6_WEBROOT" 0 "$V6_CA" \
    > "$V6_STATE.log" 2>&1 &
  VOTE6_WEBPID=$!
  disown
  until V6_PORT=$(head -1 "$V6_STATE.log" | grep -x '[0-9]*'); [ -n "$V6_PORT" ]; do kill -0 $VOTE6_WEBPID || return 1; sleep 0.2; done
  echo "$VOTE6_WEBPID $V6_PORT" > "$V6_STATE"
fi
export VOTE6_WEBPID LANG=ja_JP.UTF-8 MONO_IOMAP=all LD_LIBRARY_PATH=$V6_REPO/stubs/native/build
export http_proxy=http://127.0.0.1:$V6_PORT https_proxy=http://127.0.0.1:$V6_PORT
export HTTP_PROXY=$http_proxy HTTPS_PROXY=$http_proxy no_proxy=localhost,127.0.0.1 NO_PROXY=localhost,127.0.0.1
