#!/bin/sh
sgfgsysproxy.exe off
