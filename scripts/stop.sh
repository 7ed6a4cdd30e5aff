#!/bin/bash
# Stops what scripts/start.sh started (PostgreSQL is left to the system).
cd "$(dirname "$0")/.."
run=build/run
[ -f $run/nginx.pid ] && nginx -c $PWD/$run/nginx.conf -s stop 2>/dev/null
if [ -f $run/fastcgi.pid ]; then
  pid=$(cat $run/fastcgi.pid)
  kill $pid 2>/dev/null
  for i in $(seq 50); do kill -0 $pid 2>/dev/null || break; sleep 0.2; done
fi
rm -f $run/*.pid
true
