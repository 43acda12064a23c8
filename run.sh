#!/usr/bin/env bash
# ./run.sh install  installs what the program needs (Debian packages; run as root)
# ./run.sh test     builds the program and runs its tests under Xvfb; last line "N passed, N failed"
# ./run.sh start    builds and starts the program under Xvfb with MONO_IOMAP=all and the stand-ins
set -eu
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

display() {
    if [ -z "${DISPLAY:-}" ]; then
        export DISPLAY=:99
        pgrep -f "Xvfb $DISPLAY" >/dev/null || { Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 & sleep 2; }
    fi
}

# The mail stand-in: stubs/mail, an SMTP server on 127.0.0.1:25 that takes mail only after
# STARTTLS and prints each message it gets to $MAIL_LOG. Its certificate, for the program's mail
# host, is made here and trusted on this machine alone; that host name is pointed at 127.0.0.1.
mail() {
    export MAIL_LOG=${MAIL_LOG:-/tmp/mail-standin.log}
    grep -q ' smtp.qq.com$' /etc/hosts || echo '127.0.0.1 smtp.qq.com' >> /etc/hosts
    local cert=/usr/local/share/ca-certificates/mail-standin.crt key=/etc/ssl/private/mail-standin
    [ -f "$cert" ] || { openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=smtp.qq.com \
        -addext subjectAltName=DNS:smtp.qq.com -keyout "$key.key" -out "$cert" 2>/dev/null
        openssl pkcs12 -export -in "$cert" -inkey "$key.key" -out "$key.pfx" -passout pass: \
            -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
        update-ca-certificates >/dev/null 2>&1; }
    pgrep -f 'MailServer.exe' >/dev/null || {
        dotnet build stubs/mail/MailServer.vbproj -nologo -v q >/dev/null
        nohup mono stubs/mail/bin/Debug/net48/MailServer.exe "$key.pfx" >>"$MAIL_LOG" 2>&1 & sleep 1; }
}

case "${1:-}" in
install)
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete libmono-sqlite4.0-cil sqlite3 gcc xvfb x11-apps openssl fonts-wqy-zenhei >/dev/null
    ;;
test)
    dotnet build tests/tests.vbproj -nologo -v q
    display
    mail
    out=tests/bin/Debug/net48
    set +e
    (cd "$out" && mono xunit.console.exe tests.dll -noshadow "${@:2}") | tee /tmp/xunit.log
    set -e
    summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/xunit.log | tail -1)
    read -r total errors failed skipped <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
    echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
    [ -n "$summary" ] && [ $((errors + failed)) -eq 0 ]
    ;;
start)
    dotnet build src/part.vbproj -nologo -v q
    display
    mail
    cd src/bin/Debug/net48 && exec mono part.exe
    ;;
*)
    sed -n '2,4p' "$0"; exit 2
    ;;
esac
