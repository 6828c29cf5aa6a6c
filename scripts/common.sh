# Shared by start.sh and test.sh: installs what this machine lacks, starts the mail stand-in and a display.
set -e
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
TOOLS=$HOME/.cache/pelmerel
MAIL_API=http://127.0.0.1:5080

install_missing() {
  if ! command -v mono >/dev/null || ! command -v Xvfb >/dev/null || ! command -v xauth >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb xauth
  fi
  if ! command -v curl >/dev/null || ! command -v sqlite3 >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y curl sqlite3
  fi
  mkdir -p "$TOOLS"
  [ -x "$TOOLS/smtp4dev" ] || dotnet tool install --tool-path "$TOOLS" Rnwood.Smtp4dev --version 3.15.0
  if [ ! -f "$TOOLS/cert.pem" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost -addext subjectAltName=DNS:localhost \
      -keyout "$TOOLS/key.pem" -out "$TOOLS/cert.pem" 2>/dev/null
    cert-sync --user "$TOOLS/cert.pem" >/dev/null
  fi
}

# The mail stand-in: smtp4dev on port 587 with STARTTLS; what it received is listed at $MAIL_API/api/messages.
start_mail() {
  curl -sf $MAIL_API/api/messages >/dev/null && return 0
  OPENSSL_CONF="$ROOT/stubs/openssl.cnf" "$TOOLS/smtp4dev" --smtpport=587 --imapport= --pop3port= --tlsmode=StartTls \
    --tlscertificate="$TOOLS/cert.pem" --tlscertificateprivatekey="$TOOLS/key.pem" --hostname=localhost \
    --urls=$MAIL_API --db= >"$TOOLS/smtp4dev.log" 2>&1 &
  MAIL_PID=$!
  for _ in $(seq 60); do curl -sf $MAIL_API/api/messages >/dev/null && return 0; sleep 1; done
  echo "smtp4dev did not start; see $TOOLS/smtp4dev.log" >&2; return 1
}

# An Xvfb of its own where no DISPLAY is set.
start_display() {
  if [ -z "${DISPLAY:-}" ]; then
    local number; number=$(mktemp)
    Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$number" >/dev/null 2>&1 &
    XVFB_PID=$!
    for _ in $(seq 40); do [ -s "$number" ] && break; sleep 0.25; done
    export DISPLAY=:$(cat "$number")
    rm -f "$number"
  fi
}

stop_all() {
  [ -n "${MAIL_PID:-}" ] && kill "$MAIL_PID" 2>/dev/null || true
  [ -n "${XVFB_PID:-}" ] && kill "$XVFB_PID" 2>/dev/null || true
}
