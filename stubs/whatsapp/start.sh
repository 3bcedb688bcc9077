#!/bin/sh
# Stand-in for WhatsApp Web's host (web.whatsapp.com can't be reached from this machine).
# - Serves https://web.whatsapp.com/ from loopback (openssl s_server, self-signed certificate), so
#   WhatsAppManager.OpenWhatsApp loads a page and injects javascript.js (the WPP stand-in) into it.
# - Adds flags to Debian's chromium wrapper (/etc/chromium.d): resolve web.whatsapp.com to that
#   server, accept its certificate, and run without the sandbox (chromium refuses it as root).
# Prints the server's process id. Selenium must start /usr/bin/chromium (the wrapper): under Mono
# set SE_MANAGER_PATH to the output's runtimes/linux-x64/native/selenium-manager.
set -e
dir=$(mktemp -d)
openssl req -x509 -newkey rsa:2048 -nodes -subj /CN=web.whatsapp.com -days 7 \
    -keyout "$dir/key.pem" -out "$dir/cert.pem" 2>/dev/null
cat > /etc/chromium.d/cashmanager-whatsapp <<'FLAGS'
export CHROMIUM_FLAGS="$CHROMIUM_FLAGS --no-sandbox --ignore-certificate-errors"
set -- "--host-resolver-rules=MAP web.whatsapp.com 127.0.0.1:8443" "$@"
FLAGS
cd "$dir"
openssl s_server -accept 127.0.0.1:8443 -cert cert.pem -key key.pem -www -quiet </dev/null >/dev/null 2>&1 &
echo $!
