#!/bin/bash
# Stops what scripts/start.sh started (PostgreSQL is left to the system).
cd "$(dirname "$0")/.."
run=build/run
[ -f $run/nginx.pid ] && nginx -c $PWD/$run/nginx.conf -s stop
[ -f $run/fastcgi.pid ] && kill $(cat $run/fastcgi.pid) 2>/dev/null
rm -f $run/*.pid
true
