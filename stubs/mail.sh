#!/bin/sh
# Stand-in for the mail server smtp.qip.ru that "Отослать дамп на анализ" sends to: Debian's
# python3 receives mail on 127.0.0.1:25 with its smtpd module and prints each message it gets.
# Point the host name at this machine first: echo "127.0.0.1 smtp.qip.ru" >> /etc/hosts
exec /usr/bin/python3 -W ignore::DeprecationWarning -u -m smtpd -n -c DebuggingServer 127.0.0.1:25
