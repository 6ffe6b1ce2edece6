#!/bin/sh
# Stand-in for the mail server smtp.qip.ru that "Отослать дамп на анализ" sends to: stubs/mail.py
# on Debian's python3 and aiosmtpd (apt-get install python3-aiosmtpd), on 127.0.0.1:25.
# Point the host name at this machine first: echo "127.0.0.1 smtp.qip.ru" >> /etc/hosts
# The sender account's password is the one in ERRORER_SMTP_PASSWORD, as for the program.
# The first start makes a certificate for smtp.qip.ru and adds it to the machine's trusted
# certificates (Mono's store too), so that the program's STARTTLS connection is trusted.
set -e
cert=/usr/local/share/ca-certificates/smtp.qip.ru.crt
key=/etc/ssl/private/smtp.qip.ru.key
if [ ! -f "$cert" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=smtp.qip.ru \
        -addext subjectAltName=DNS:smtp.qip.ru -keyout "$key" -out "$cert" 2> /dev/null
    update-ca-certificates > /dev/null 2>&1
fi
exec /usr/bin/python3 -W ignore::DeprecationWarning -u "$(dirname "$0")/mail.py" bsod.sender@mail.example "$cert" "$key"
