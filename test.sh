#!/usr/bin/env bash
# Builds OnlineForms and runs every test on this machine, as root, with no input: installs what is missing,
# starts the hosts the tests need (SMTP, MariaDB, the SOAP stand-in), runs the tests, stops what it started.
set -euo pipefail
cd "$(dirname "$0")"

need=()
/usr/bin/python3 -c 'import aiosmtpd' 2>/dev/null || need+=(python3-aiosmtpd)
[ -x /usr/sbin/mariadbd ] || need+=(mariadb-server)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
# The code sends through the fixed host smtp.mail.example: point that name at this machine.
grep -qE '^127\.0\.0\.1[[:space:]]+smtp\.mail\.example' /etc/hosts || echo '127.0.0.1 smtp.mail.example' >> /etc/hosts

RUN=$(mktemp -d)
pids=()
cleanup() {
    for p in "${pids[@]}"; do kill "$p" 2>/dev/null || true; done
    for p in "${pids[@]}"; do wait "$p" 2>/dev/null || true; done
    rm -rf "$RUN"
}
trap cleanup EXIT
wait_port() { for _ in $(seq 1 120); do (echo >/dev/tcp/127.0.0.1/$1) 2>/dev/null && return 0; sleep 0.5; done; echo "port $1 never opened" >&2; return 1; }

# Mail: Debian's aiosmtpd on 127.0.0.1:25 delivers into a Maildir folder the tests read. Like a mail host, it
# refuses a message over a size limit (1 MiB here), so a test can see a refused send.
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:25 -s 1048576 -c aiosmtpd.handlers.Mailbox "$RUN/mailbox" &
pids+=($!)
export ONLINEFORMS_MAILBOX="$RUN/mailbox"
wait_port 25

# Reservations: a MariaDB server of its own on 127.0.0.1:3307, with the schema that ships in src/Database.
if [ -f src/Database/reservations.sql ]; then
    mariadb-install-db --user=root --datadir="$RUN/db" --auth-root-authentication-method=socket >/dev/null
    /usr/sbin/mariadbd --user=root --datadir="$RUN/db" --socket="$RUN/mariadb.sock" --port=3307 \
        --bind-address=127.0.0.1 --pid-file="$RUN/mariadb.pid" --log-error="$RUN/mariadb.log" &
    pids+=($!)
    wait_port 3307
    mariadb --socket="$RUN/mariadb.sock" -uroot -e "CREATE DATABASE onlineforms;
        CREATE USER 'forms'@'127.0.0.1' IDENTIFIED BY 'forms-test';
        GRANT ALL ON onlineforms.* TO 'forms'@'127.0.0.1';"
    mariadb --socket="$RUN/mariadb.sock" -uroot onlineforms < src/Database/reservations.sql
    export ONLINEFORMS_DB="Provider=MSDASQL;Server=127.0.0.1;Port=3307;Database=onlineforms;User ID=forms;Password=forms-test"
fi

# SOAP services: the stand-in host in stubs/WebServices on 127.0.0.1:8765.
if [ -f stubs/WebServices/WebServices.vbproj ]; then
    dotnet build stubs/WebServices -c Release -o "$RUN/webservices" -v q -nologo
    dotnet "$RUN/webservices/WebServices.dll" 8765 forms-user forms-secret &
    pids+=($!)
    wait_port 8765
    export ONLINEFORMS_WS_URL="http://127.0.0.1:8765" ONLINEFORMS_WS_USER=forms-user ONLINEFORMS_WS_PASSWORD=forms-secret
fi

set +e
dotnet test tests/OnlineForms.Tests --nologo "$@" 2>&1 | tee "$RUN/test.log"
status=${PIPESTATUS[0]}
set -e
# One plain closing line: "N passed, N failed".
summary=$(grep -E 'Failed: +[0-9]+, Passed: +[0-9]+' "$RUN/test.log" | tail -1)
if [ -n "$summary" ]; then
    echo "$(echo "$summary" | sed -E 's/.*Passed: +([0-9]+).*/\1/') passed, $(echo "$summary" | sed -E 's/.*Failed: +([0-9]+).*/\1/') failed"
fi
exit "$status"
