#!/bin/sh
# Builds the web page and serves it on http://127.0.0.1:8080/ (port in nginx.conf):
# Mono's ASP.NET through fastcgi-mono-server4, behind nginx.
cd "$(dirname "$0")" && dotnet build Web.csproj >/dev/null || exit 1
fastcgi-mono-server4 /applications=/:"$PWD" /socket=tcp:127.0.0.1:9000 >/tmp/gridtest-fastcgi.log 2>&1 &
nginx -p "$PWD" -c nginx.conf
for i in $(seq 60); do curl -sf -o /dev/null http://127.0.0.1:8080/ && exit 0; sleep 1; done; exit 1
