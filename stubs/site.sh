#!/bin/sh
# Stand-in for the program's web site, which cannot be reached from here: Debian's python3 serves
# stubs/site (the version file that "Проверить обновление" reads) on 127.0.0.1. In the program,
# Правка → Настройки обновления then takes http://127.0.0.1:8000/version.txt as the address.
cd "$(dirname "$0")/site" && exec /usr/bin/python3 -m http.server "${1:-8000}" --bind 127.0.0.1
