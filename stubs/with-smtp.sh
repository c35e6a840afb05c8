#!/bin/bash
# Runs a command (as root) with stubs/smtp_server.py answering as smtp.gmail.com:587
# on this machine, its Maildir in $MAILBOX; ends that server after.
set -e
d=$(mktemp -d)
openssl req -x509 -newkey rsa:2048 -nodes -subj /CN=BusinessMessage-test-CA-$(date +%s%N) -days 2 -keyout $d/ca.key -out $d/ca.crt 2>/dev/null
openssl req -newkey rsa:2048 -nodes -subj /CN=smtp.gmail.com -keyout $d/srv.key -out $d/srv.csr 2>/dev/null
openssl x509 -req -in $d/srv.csr -CA $d/ca.crt -CAkey $d/ca.key -CAcreateserial -days 2 -out $d/srv.crt \
  -extfile <(echo subjectAltName=DNS:smtp.gmail.com) 2>/dev/null
cp $d/ca.crt /usr/local/share/ca-certificates/businessmessage-test-ca.crt
update-ca-certificates >/dev/null
grep -q ' smtp.gmail.com$' /etc/hosts || echo '127.0.0.1 smtp.gmail.com' >> /etc/hosts
/usr/bin/python3 "$(dirname "$0")/smtp_server.py" $d/srv.crt $d/srv.key $d/mail & pid=$!
trap 'kill $pid' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null; do sleep 0.2; done
MAILBOX=$d/mail "$@"
