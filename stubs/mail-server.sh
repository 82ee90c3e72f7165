# Sourced by start.sh and test.sh from the project's root: runs the author's mail server stand-in
# (stubs/mail-server.py) until the sourcing script ends. mail.author.example is this machine, Mono
# trusts the stand-in's certificate, and MAIL_STAND_IN_FOLDER names the folder it stores messages in.
export MAIL_STAND_IN_FOLDER="${TMPDIR:-/tmp}/tvSettings-mail"
grep -q ' mail\.author\.example$' /etc/hosts || echo '127.0.0.1 mail.author.example' >> /etc/hosts
/usr/bin/python3 stubs/mail-server.py "$MAIL_STAND_IN_FOLDER" &
trap "kill $!" EXIT
# It makes its certificate, then listens.
for _ in $(seq 50); do (: < /dev/tcp/127.0.0.1/587) 2>/dev/null && break; sleep 0.2; done
# The first run adds the certificate; a second drops from Mono's store those of earlier stand-ins
# (same name, another key), which otherwise now and then fail the check.
cert-sync --quiet "$MAIL_STAND_IN_FOLDER/cert.pem"
cert-sync --quiet "$MAIL_STAND_IN_FOLDER/cert.pem"
